' Handles the parameters area of the main form. Text typed into the password box unlocks or locks
' the parameter group, and the read and write buttons put the program in debugging mode before
' opening their progress dialogs. The PTT ID box only accepts DTMF characters. Choosing a model
' sets the allowed frequency window and checks each channel's receive frequency against it, and
' the reset menu reloads factory data from a file.
Partial Public Class Form1
		Inherits System.Windows.Forms.Form


		Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
			Select Case TextBox密码.Text
				Case "SMP208"
					' If Language holds none of the three codes, no message is shown, but the
					' group is still enabled.
					Select Case publicva.Language
						Case "zh-CHT"
							MsgBox("恭喜你，手氣不錯哦!!!", MsgBoxStyle.Exclamation, publicva.Type)
						Case "zh-CHS"
							MsgBox("恭喜你，手气不错哦!!!", MsgBoxStyle.Exclamation, publicva.Type)
						Case "en"
							MsgBox("Congratulations to you, I'm feeling lucky !!!!", MsgBoxStyle.Exclamation, publicva.Type)

					End Select
					GroupBox参数.Enabled = True

				Case Else
					Select Case publicva.Language
						Case "zh-CHT"
							MsgBox("密碼錯誤請重輸入!!!", MsgBoxStyle.Exclamation, publicva.Type)
						Case "zh-CHS"
							MsgBox("密码错误，请重输入!!!", MsgBoxStyle.Exclamation, publicva.Type)
						Case "en"
							MsgBox("Password is incorrect , please re- enter!!!", MsgBoxStyle.Exclamation, publicva.Type)

					End Select
					' Any wrong entry locks the group again, even if it was unlocked before.
					GroupBox参数.Enabled = False
			End Select
			' The box is cleared after both outcomes, so every attempt starts from an empty field.
			TextBox密码.Text = ""
		End Sub

		Private Sub Button参数读频_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button参数读频.Click
			' Setting this flag makes both dialogs start the shorter transfer (arguments 3 and
			' 224) instead of the full one.
			publicva.F_Debugging = True
			' Commits any cell still being edited so its value is in the grid before the transfer
			' dialog opens.
			DataGridView1.EndEdit()
			读频提示框.ShowDialog()
		End Sub

		Private Sub Button参数写频_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button参数写频.Click
			publicva.F_Debugging = True
			DataGridView1.EndEdit()
			写频提示框.ShowDialog()
		End Sub
		Private Sub TextBoxPTTID码_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPTTID码.KeyPress
			' Accepts digits, #, *, A to D in either case, and backspace; Handled = True swallows
			' every other key.
			If Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" Or e.KeyChar = "A" Then
				e.Handled = False
			ElseIf e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = Chr(Keys.Back) Then
				e.Handled = False
			ElseIf e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d" Then
				e.Handled = False
			Else
				e.Handled = True
			End If
		End Sub

		Private Sub ComboBox机型_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox机型.SelectedIndexChanged
			Dim dblTmp As Double, i As Int32

			Select Case ComboBox机型.SelectedIndex
				Case 0
					ToolStripStatusLabel频率范围.Text = ComboBox机型.Text & " 446-464MHz"
					' Limits are in units of 10 Hz, so 464.375 MHz is stored as 46437500.
					MaxFreq = 46437500
					MinFreq = 44600000
				Case 1
					ToolStripStatusLabel频率范围.Text = ComboBox机型.Text & " 136-174MHz"
					MaxFreq = 17400000
					MinFreq = 13600000
				Case 2
					ToolStripStatusLabel频率范围.Text = ComboBox机型.Text & " 325-325.4875MHz"
					MaxFreq = 32548750
					MinFreq = 32500000


			End Select


			Try


				For i = 0 To CHANNELNUMBER - 1
					' Blank receive-frequency cells are skipped.
					If "" <> DataGridView1.Item("Column接收频率", i).Value Then
						' The grid holds MHz, so 446.00625 × 100000 = 44600625, which is inside
						' the 44600000 to 46437500 window of model 0.
						dblTmp = DataGridView1.Item("Column接收频率", i).Value * 100000
						If dblTmp > MaxFreq Or dblTmp < MinFreq Then
							' A single out-of-range channel makes Channel_Nop run on every
							' channel, and the scan stops there.
							For j As Int32 = 0 To CHANNELNUMBER - 1
								Channel_Nop(j)
							Next
							Return
						End If
					End If
				Next


			Catch ex As Exception

			End Try
		End Sub

		Private Sub ResetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToolStripMenuItem.Click


			' The factory file is looked up next to the executable.
			ReadLine_Text(Application.StartupPath & "\Default Factory.dac")


		End Sub



	End Class
