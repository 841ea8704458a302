Imports System.IO

''' <summary>
''' Reaches the program's main window the way the program does: Form1's default instance,
''' shown once for all tests.
''' </summary>
Public Module Common
    Public ReadOnly Root As String = Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "../../../.."))

    Public Function Main() As TH_1.Form1
        Dim f = TH_1.My.MyProject.Forms.Form1
        If Not f.Visible Then f.Show() : Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs the message loop until the condition holds or the time is up.</summary>
    Public Function Pump(ByVal until As Func(Of Boolean), Optional ByVal seconds As Double = 20) As Boolean
        Dim stopAt = DateTime.Now.AddSeconds(seconds)
        Do Until until()
            If DateTime.Now > stopAt Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function
End Module
