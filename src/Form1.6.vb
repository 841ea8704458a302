Partial Public Class Form1
    Inherits Form

    'PLACEHOLDER: files work
    Public Sub WriteLine_Text(ByVal path As String)
    End Sub

    Public Sub ReadLine_Text(ByVal path As String)
    End Sub

End Class
