' Progress dialog for reading data from the radio. It fades in when shown and fades out on close.
' Button1 starts a transfer with command 82, with no data preparation beforehand, and Button2
' stops it through Form1.RSR232_Exit.
Imports System.Threading
Public Class 读频提示框

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.RSR232_Exit()
        Button1.Enabled = True
        ProgressBar读频.Value = 0
        Me.Close()
    End Sub



    Private Sub 读频提示框_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Uses 40 ms steps, slightly quicker than the write dialog's fade.
        Dim alpha As Double = 1
        Do
            Thread.Sleep(40)
            Application.DoEvents()
            Me.Opacity = alpha
            Me.Refresh()
            alpha = alpha - 0.1
        Loop While alpha >= 0
        e.Cancel = False
    End Sub

    Private Sub 读频提示框_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Byte:    0000"
        '不透明度从0逐渐变化到1
        Me.Opacity = 0
        Me.Refresh()
    End Sub

    Private Sub 读频提示框_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Dim alpha As Double = 0
        Do
            Thread.Sleep(40)
            Application.DoEvents()
            Me.Opacity = alpha
            Me.Refresh()
            alpha = alpha + 0.1
        Loop While alpha <= 1.0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' In debugging mode the progress maximum is 32, against 8 for the matching write path,
        ' while the normal read also uses 1024.
        If F_Debugging Then
            Form1.RSR232_Start(82, 3, 224)
            ProgressBar读频.Maximum = 32
        Else
            Form1.RSR232_Start(82, 0, 0)
            ProgressBar读频.Maximum = 1024
        End If


        ' If the port failed to open the dialog closes at once; otherwise Button1 stays disabled
        ' so a second read can't start on top of the first.
        If F_COM_OpenFailed Then
            Me.Close()
        Else
            Button1.Enabled = False
            ProgressBar读频.Value = 0
        End If
    End Sub


End Class
