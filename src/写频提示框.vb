' Progress dialog for writing channel data to the radio. Load hides the form and Shown fades it
' in. Button1 prepares the channel data through Form1, then starts a transfer with command 87.
' Button2 stops the transfer, and closing fades the form out.
Imports System.Threading
Public Class 写频提示框

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Form1.RSR232_Exit()
        Button1.Enabled = True
        ProgressBar写频.Value = 0
        Me.Close()
    End Sub



    Private Sub 写频提示框_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Steps the opacity down about every 50 ms while calling DoEvents so the form keeps
        ' repainting; closing blocks for roughly half a second.
        Dim alpha As Double = 1
        Do
            Thread.Sleep(50)
            Application.DoEvents()
            Me.Opacity = alpha
            Me.Refresh()
            alpha = alpha - 0.1
        Loop While alpha >= 0
        e.Cancel = False
    End Sub

    Private Sub 写频提示框_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Byte:    0000"
        '不透明度从0逐渐变化到1
        Me.Opacity = 0
        Me.Refresh()

    End Sub

    Private Sub 写频提示框_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' The fade-in needs the opacity set to 0 in Load, otherwise the form would flash fully
        ' visible first.
        Dim alpha As Double = 0
        Do
            Thread.Sleep(50)
            Application.DoEvents()
            Me.Opacity = alpha
            Me.Refresh()
            alpha = alpha + 0.1
        Loop While alpha <= 1.0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Channel_Data_Write is called before RSR232_Start, so the transfer begins with freshly
        ' prepared data.
        Form1.Channel_Data_Write()
        If F_Debugging Then
            Form1.RSR232_Start(87, 3, 224)
            ' A shorter transfer gets a progress range of 8, the full one 1024.
            ProgressBar写频.Maximum = 8
        Else
            Form1.RSR232_Start(87, 0, 0)
            ProgressBar写频.Maximum = 1024
        End If


        ' The flag is read right after the start call; on failure the dialog closes, otherwise
        ' Button1 is disabled until Button2 is used.
        If F_COM_OpenFailed Then
            Me.Close()
        Else
            Button1.Enabled = False
            ProgressBar写频.Value = 0
        End If
    End Sub

End Class
