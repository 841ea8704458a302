Imports System.IO
Imports System.Globalization
Imports TH_1

Public Class FilesTests
    ''' <summary>
    ''' Fixed path in the temp folder shared by the saving tests; each save overwrites it and no
    ''' test deletes it.
    ''' </summary>
    Private ReadOnly 文件 As String = Path.Combine(Path.GetTempPath(), "FilesTests.dac")

    ''' <summary>Two channels and three options, set as a user would pick them.</summary>
    Private Sub 填表(ByVal f As Form1)
        ' Only rows 0 and 2 are filled; every other row keeps what New left, which 核对 checks
        ' through row 5.
        f.DataGridView1("Column接收频率", 0).Value = "446.00625"
        f.DataGridView1("Column发射频率", 0).Value = "446.01875"
        f.DataGridView1("Column亚音频解码", 0).Value = f.Column亚音频解码.Items(3)
        f.DataGridView1("Column宽窄带", 0).Value = f.Column宽窄带.Items(1)
        f.DataGridView1("Column扫描添加", 0).Value = f.Column扫描添加.Items(0)
        ' 核对 compares this cell with the literal "01", so CancelledOpenChangesNothing, which
        ' checks without reloading, passes only while Items(1) reads "01".
        f.DataGridView1("Column信道", 0).Value = f.Column信道.Items(1)
        f.DataGridView1("Column接收频率", 2).Value = "464.37500"
        f.DataGridView1("Column发射功率", 2).Value = f.Column发射功率.Items(2)
        f.ComboBox静噪等级.SelectedIndex = 2
        f.CheckBox扫描.Checked = True
        f.TextBoxPTTID码.Text = "12AB"
    End Sub

    Private Sub 核对(ByVal f As Form1)
        Assert.That(f.DataGridView1("Column接收频率", 0).Value, [Is].EqualTo("446.00625"))
        Assert.That(f.DataGridView1("Column发射频率", 0).Value, [Is].EqualTo("446.01875"))
        Assert.That(f.DataGridView1("Column亚音频解码", 0).Value, [Is].EqualTo(f.Column亚音频解码.Items(3)))
        Assert.That(f.DataGridView1("Column宽窄带", 0).Value, [Is].EqualTo(f.Column宽窄带.Items(1)))
        Assert.That(f.DataGridView1("Column扫描添加", 0).Value, [Is].EqualTo(f.Column扫描添加.Items(0)))
        Assert.That(f.DataGridView1("Column信道", 0).Value, [Is].EqualTo("01"))
        Assert.That(f.DataGridView1("Column接收频率", 2).Value, [Is].EqualTo("464.37500"))
        Assert.That(f.DataGridView1("Column发射功率", 2).Value, [Is].EqualTo(f.Column发射功率.Items(2)))
        ' Row 5 was never filled, so after a load its cells must hold empty strings rather than
        ' Nothing.
        Assert.That(f.DataGridView1("Column发射频率", 5).Value, [Is].EqualTo(""))
        Assert.That(f.DataGridView1("Column宽窄带", 5).Value, [Is].EqualTo(""))
        Assert.That(f.ComboBox静噪等级.SelectedIndex, [Is].EqualTo(2))
        Assert.That(f.CheckBox扫描.Checked, [Is].True)
        Assert.That(f.TextBoxPTTID码.Text, [Is].EqualTo("12AB"))
    End Sub

    ''' <summary>Runs the action while a timer closes the first other form that shows, and returns that form.</summary>
    Private Function 关闭对话框(ByVal 动作 As Action) As Form
        Dim 对话框 As Form = Nothing
        ' A WinForms timer ticks from whatever message loop is running, including a modal dialog's
        ' own loop, so a dialog opened by 动作 is closed from inside and 动作 can return.
        Dim t As New Timer With {.Interval = 700}
        AddHandler t.Tick, Sub()
                               For Each x As Form In Application.OpenForms
                                   ' Main() is the already shown default instance, so any other
                                   ' visible form counts; the timer stops on the first one so
                                   ' later ticks cannot close a second form.
                                   If x IsNot Main() AndAlso x.Visible Then
                                       对话框 = x
                                       t.Stop()
                                       x.Close()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        动作()
        ' If no other form showed, 对话框 is still Nothing, which the callers assert against.
        t.Dispose()
        Return 对话框
    End Function

    <Test>
    Public Sub SavedTableComesBackAfterNew()
        Dim f = Main()
        ' New first, so rows left by earlier tests do not reach the saved file.
        f.新建NToolStripMenuItem.PerformClick()
        填表(f)
        f.WriteLine_Text(文件)
        ' ToolStripButton1 must clear the window: empty cells, squelch index 5 and scan off, so
        ' the following load has to restore every value.
        f.ToolStripButton1.PerformClick()
        Assert.That(f.DataGridView1("Column接收频率", 0).Value, [Is].EqualTo(""))
        Assert.That(f.DataGridView1("Column信道", 0).Value, [Is].EqualTo(""))
        Assert.That(f.ComboBox静噪等级.SelectedIndex, [Is].EqualTo(5))
        Assert.That(f.CheckBox扫描.Checked, [Is].False)
        f.ReadLine_Text(文件)
        核对(f)
    End Sub

    <Test>
    Public Sub CancelledOpenChangesNothing()
        Dim f = Main()
        f.新建NToolStripMenuItem.PerformClick()
        填表(f)
        ' Closing the open dialog from the timer acts as a cancel, and the filled table must stay
        ' as it was.
        Dim 对话框 = 关闭对话框(Sub() f.打开OToolStripMenuItem.PerformClick())
        Assert.That(对话框, [Is].Not.Null)
        核对(f)
    End Sub

    <Test>
    Public Sub LanguageSwitchBetweenSaveAndOpenKeepsTheValues()
        Dim f = Main()
        f.新建NToolStripMenuItem.PerformClick()
        填表(f)
        f.WriteLine_Text(文件)
        Try
            ' The switch to the simplified Chinese label comes between save and open; the Items(1)
            ' check proves the lists were refilled, and the values saved in English must still
            ' load.
            f.ToolStripLabel1.PerformClick()
            Assert.That(f.Column宽窄带.Items(1), [Is].EqualTo("窄带"))
            核对(f)
            f.新建NToolStripMenuItem.PerformClick()
            f.ReadLine_Text(文件)
            核对(f)
        Finally
            ' Back to English in Finally, so a failure does not leave later tests in another
            ' language.
            f.ToolStripLabel2.PerformClick()
        End Try
    End Sub

    <Test>
    Public Sub FactoryFileHoldsThePresetChannels()
        Dim f = Main()
        f.新建NToolStripMenuItem.PerformClick()
        ' Reset reads the file beside the exe, which under the runner is the runner's own folder,
        ' so the copy the build puts beside the tests is read instead.
        f.ReadLine_Text(Path.Combine(TestContext.CurrentContext.TestDirectory, "Default Factory.dac"))
        Assert.That(f.DataGridView1("Column接收频率", 0).Value, [Is].EqualTo("446.00625"))
        Assert.That(f.DataGridView1("Column信道", 0).Value, [Is].EqualTo("01"))
        Assert.That(f.DataGridView1("Column信道", 12).Value, [Is].EqualTo("5a"))
        Assert.That(f.DataGridView1("Column接收频率", 13).Value, [Is].EqualTo(""))
        Assert.That(f.ComboBox静噪等级.SelectedIndex, [Is].EqualTo(5))
    End Sub

    <Test>
    Public Sub ReadAndWriteShowTheirDialogsForTheWholeTable()
        Dim f = Main()
        ' The flag is set before each click and must be False afterwards, so opening either dialog
        ' clears it.
        publicva.F_Debugging = True
        ' SameAs requires that the buttons show the My.Forms default instances and not new forms.
        Assert.That(关闭对话框(Sub() f.ToolStripButton4.PerformClick()), [Is].SameAs(TH_1.My.MyProject.Forms.读频提示框))
        Assert.That(publicva.F_Debugging, [Is].False)
        publicva.F_Debugging = True
        Assert.That(关闭对话框(Sub() f.ToolStripButton5.PerformClick()), [Is].SameAs(TH_1.My.MyProject.Forms.写频提示框))
        Assert.That(publicva.F_Debugging, [Is].False)
    End Sub

    <Test>
    Public Sub AboutShowsTheProjectFacts()
        Dim f = Main()
        Dim 关于 = 关闭对话框(Sub() f.关于TCToolStripMenuItem.PerformClick())
        Dim 默认 = TH_1.My.MyProject.Forms.AboutBox关于
        Assert.That(关于, [Is].SameAs(默认))
        Assert.That(默认.LabelProductName.Text, [Is].EqualTo("TH1"))
        Assert.That(默认.LabelVersion.Text, [Is].EqualTo("1.0.0.0"))
        Assert.That(默认.TextBoxDescription.Text, Does.StartWith("Programs the channels"))
    End Sub

    <Test>
    Public Sub DialogsTakeTheirTextsInEachLanguage()
        Dim f = Main()
        Dim 窗体 = TH_1.My.MyProject.Forms
        Try
            ' The dialogs are not shown here; their texts must follow the switch to traditional
            ' Chinese, then to English again after the Finally.
            f.ToolStripLabel繁.PerformClick()
            Assert.That(窗体.写频提示框.Text, [Is].EqualTo("寫頻"))
            Assert.That(窗体.读频提示框.Button2.Text, [Is].EqualTo("取消"))
            Assert.That(窗体.AboutBox关于.Text, [Is].EqualTo("關於"))
        Finally
            f.ToolStripLabel2.PerformClick()
        End Try
        Assert.That(窗体.读频提示框.Text, [Is].EqualTo("Read"))
        Assert.That(窗体.AboutBox关于.OKButton.Text, [Is].EqualTo("OK"))
    End Sub
End Class
