''' <summary>
''' Checks the main window's start state and its model list: sixteen rows, the first model selected
''' with its 446-464MHz range shown, model 1 keeping entries at 146 and 164 MHz, and model 2
''' clearing row 3; the Finally restores model 0 for later tests.
''' </summary>
Public Class StartTests
    <Test>
    Public Sub MainWindowLoadsWithSixteenRowsAndTheFirstModel()
        Dim f = Main()
        Assert.That(f.DataGridView1.RowCount, [Is].EqualTo(16))
        Assert.That(f.ComboBox机型.SelectedIndex, [Is].EqualTo(0))
        Assert.That(f.ToolStripStatusLabel频率范围.Text, Does.EndWith("446-464MHz"))
    End Sub

    <Test>
    Public Sub ChoosingAModelKeepsChannelsInItsRangeAndEmptiesTheTableOtherwise()
        Dim f = Main()
        f.新建NToolStripMenuItem.PerformClick()
        f.DataGridView1("Column接收频率", 0).Value = "146.00625"
        f.DataGridView1("Column接收频率", 3).Value = "164.37500"
        Try
            f.ComboBox机型.SelectedIndex = 1
            Assert.That(f.DataGridView1("Column接收频率", 0).Value, [Is].EqualTo("146.00625"))
            Assert.That(f.DataGridView1("Column接收频率", 3).Value, [Is].EqualTo("164.37500"))
            f.ComboBox机型.SelectedIndex = 2
            Assert.That(f.DataGridView1("Column接收频率", 3).Value, [Is].EqualTo(""))
        Finally
            f.ComboBox机型.SelectedIndex = 0
        End Try
    End Sub
End Class
