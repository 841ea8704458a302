Imports System.IO

Partial Public Class Form1
    Inherits Form

#Region "文件"
    ''' <summary>
    ''' The option controls, in the order their values follow the channel table in the file.
    ''' </summary>
    Private Function 选项控件() As Control()
        Return New Control() {ComboBox超时禁发, ComboBox可再键时间, ComboBoxTOT预报警时间, ComboBox功率, _
                              ComboBox尾音消除, ComboBox语音报号, ComboBox静噪等级, CheckBox声控开关, _
                              ComboBox声控增益, ComboBox声控延时时间, ComboBox省电模式, ComboBox脱网模式, _
                              ComboBox紧急呼叫开关, ComboBox指定信道报警, ComboBox单独工作时间表, CheckBox按键音, _
                              CheckBox省电, CheckBox拒绝紧急报警, CheckBox报警并发PTTID, ComboBox侧键1短按, _
                              ComboBox侧键1长按, ComboBox侧键2短按, ComboBox侧键2长按, ComboBox长按时间, _
                              ComboBox首位码延时时间, ComboBox双音码静音时间, ComboBox双音码延时时间, ComboBoxPTTID, _
                              CheckBox侧音, TextBoxPTTID码, ComboBox扫描回复信道模式, ComboBox扫描指定信道, _
                              ComboBox主信道, ComboBox双监控信道, ComboBox优先信道, CheckBox扫描, _
                              ComboBox监听, TextBox电子串号, TextBox密码, TextBox参考晶体, TextBox中频, _
                              TextBox350电调电压, TextBox370电调电压, TextBox390电调电压}
    End Function

    ''' <summary>
    ''' Saves the channel table, then the option controls, one value a line. Combo cells and option
    ''' lists are saved by item index (-1 for a cell that holds nothing from its list), so the file
    ''' reads back after Language_rs has refilled the lists in another language. Frequency cells,
    ''' text boxes and ComboBox单独工作时间表 are saved as text, check boxes as True or False.
    ''' </summary>
    Public Sub WriteLine_Text(ByVal path As String)
        Using sw As New StreamWriter(path)
            For i As Integer = 0 To CHANNELNUMBER - 1
                For Each 列 As DataGridViewColumn In DataGridView1.Columns
                    If TypeOf 列 Is DataGridViewComboBoxColumn Then
                        sw.WriteLine(CType(列, DataGridViewComboBoxColumn).Items.IndexOf(DataGridView1(列.Index, i).Value))
                    Else
                        sw.WriteLine(DataGridView1(列.Index, i).Value)
                    End If
                Next
            Next

            For Each 控件 As Control In 选项控件()
                If 控件 Is ComboBox单独工作时间表 Then
                    sw.WriteLine(控件.Text)
                ElseIf TypeOf 控件 Is ComboBox Then
                    sw.WriteLine(CType(控件, ComboBox).SelectedIndex)
                ElseIf TypeOf 控件 Is CheckBox Then
                    sw.WriteLine(CType(控件, CheckBox).Checked)
                Else
                    sw.WriteLine(控件.Text)
                End If
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Reads back a file written by WriteLine_Text. An index of -1 puts "" into the cell, and an
    ''' empty frequency line is read as "", so no cell is left Nothing for CellClick and
    ''' CellEndEdit.
    ''' </summary>
    Public Sub ReadLine_Text(ByVal path As String)
        Dim 索引 As Integer
        Using sr As New StreamReader(path)
            For i As Integer = 0 To CHANNELNUMBER - 1
                For Each 列 As DataGridViewColumn In DataGridView1.Columns
                    If TypeOf 列 Is DataGridViewComboBoxColumn Then
                        索引 = sr.ReadLine()
                        If 索引 < 0 Then
                            DataGridView1(列.Index, i).Value = ""
                        Else
                            DataGridView1(列.Index, i).Value = CType(列, DataGridViewComboBoxColumn).Items(索引)
                        End If
                    Else
                        DataGridView1(列.Index, i).Value = sr.ReadLine()
                    End If
                Next
            Next

            For Each 控件 As Control In 选项控件()
                If 控件 Is ComboBox单独工作时间表 Then
                    控件.Text = sr.ReadLine()
                ElseIf TypeOf 控件 Is ComboBox Then
                    CType(控件, ComboBox).SelectedIndex = sr.ReadLine()
                ElseIf TypeOf 控件 Is CheckBox Then
                    CType(控件, CheckBox).Checked = sr.ReadLine()
                Else
                    控件.Text = sr.ReadLine()
                End If
            Next
        End Using
    End Sub

    Private Sub 新建NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新建NToolStripMenuItem.Click, ToolStripButton1.Click
        For i As Integer = 0 To CHANNELNUMBER - 1
            Channel_Nop(i)
        Next
        Type_Option_Reset()
    End Sub

    Private Sub 打开OToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开OToolStripMenuItem.Click, ToolStripButton2.Click
        ' A cancelled dialog leaves the table and the options as they are.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ReadLine_Text(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub 保存SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存SToolStripMenuItem.Click, ToolStripButton3.Click
        DataGridView1.EndEdit()
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            WriteLine_Text(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub 退出XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出XToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub 读频RToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 读频RToolStripMenuItem.Click, ToolStripButton4.Click
        publicva.F_Debugging = False
        ' Commits any cell still being edited so the dialog sees the grid's latest value.
        DataGridView1.EndEdit()
        读频提示框.ShowDialog()
    End Sub

    Private Sub 写频WToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 写频WToolStripMenuItem.Click, ToolStripButton5.Click
        publicva.F_Debugging = False
        ' Commits any cell still being edited so the dialog sees the grid's latest value.
        DataGridView1.EndEdit()
        写频提示框.ShowDialog()
    End Sub

    Private Sub 关于TCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于TCToolStripMenuItem.Click
        AboutBox关于.ShowDialog()
    End Sub
#End Region

End Class
