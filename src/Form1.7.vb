Partial Public Class Form1
    Inherits Form

    'PLACEHOLDER: radio transfer work
    Public Sub RSR232_Start(ByVal com As Byte, ByVal page As Byte, ByVal address As Byte)
    End Sub

    Public Sub RSR232_Exit()
    End Sub

    Public Sub RSR232_OverTime_Exit()
    End Sub

    Public Sub rsr232_Send_Fist()
    End Sub

    Public Function Channel_Freq(ByVal channel As Integer, ByVal offset As Integer) As String
        Return ""
    End Function

    Public Function CTCSS_DCS_Freq(ByVal channel As Integer, ByVal offset As Integer) As String
        Return ""
    End Function

    Public Sub Channel_Data_Write()
    End Sub

End Class
