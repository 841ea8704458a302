Public Class StartTests
    <Test>
    Public Sub MainWindowLoadsWithSixteenRowsAndTheFirstModel()
        Dim f = Main()
        Assert.That(f.DataGridView1.RowCount, [Is].EqualTo(16))
        Assert.That(f.ComboBox机型.SelectedIndex, [Is].EqualTo(0))
        Assert.That(f.ToolStripStatusLabel频率范围.Text, Does.EndWith("446-464MHz"))
    End Sub
End Class
