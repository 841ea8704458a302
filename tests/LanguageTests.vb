''' <summary>
''' The main window as the designer part and Language_rs build it, and the three language labels.
''' </summary>
Public Class LanguageTests
    ''' <summary>The item count of each list, as Language_rs reads them and the designer gives 机型.</summary>
    Private Shared ReadOnly 条数 As New Dictionary(Of String, Integer) From {
        {"ComboBox侧键1短按", 10}, {"ComboBox侧键1长按", 10}, {"ComboBox侧键2短按", 10}, {"ComboBox侧键2长按", 10},
        {"ComboBox长按时间", 6}, {"ComboBoxPTTID", 4}, {"ComboBox双音码延时时间", 256}, {"ComboBox双音码静音时间", 256},
        {"ComboBox首位码延时时间", 90}, {"ComboBox扫描指定信道", 32}, {"ComboBox双监控信道", 32}, {"ComboBox主信道", 32},
        {"ComboBox扫描回复信道模式", 5}, {"ComboBox优先信道", 17}, {"ComboBox指定信道报警", 33},
        {"ComboBox单独工作时间表", 120}, {"ComboBoxTOT预报警时间", 11}, {"ComboBox可再键时间", 61},
        {"ComboBox脱网模式", 3}, {"ComboBox省电模式", 3}, {"ComboBox尾音消除", 3}, {"ComboBox语音报号", 2},
        {"ComboBox功率", 2}, {"ComboBox声控延时时间", 6}, {"ComboBox紧急呼叫开关", 5}, {"ComboBox超时禁发", 11},
        {"ComboBox声控增益", 9}, {"ComboBox静噪等级", 10}, {"ComboBox监听", 4}, {"ComboBox机型", 3}}

    ''' <summary>
    ''' TearDown runs after every test, even a failed one; ToolStripLabel2 is the English label, as
    ''' the third test case shows.
    ''' </summary>
    <TearDown>
    Public Sub BackToEnglish()
        Main().ToolStripLabel2.PerformClick()
    End Sub

    <Test>
    Public Sub WindowOpensWithEveryListFilledAndEveryControlTitled()
        Dim f = Main()
        For Each 项 In 条数
            ' Find with True searches nested containers; (0) throws when the name is absent, which
            ' fails the test as surely as a wrong count.
            Assert.That(CType(f.Controls.Find(项.Key, True)(0), ComboBox).Items.Count, [Is].EqualTo(项.Value), 项.Key)
        Next
        ' CellEndEdit, CellClick and EditingControlShowing go by these column indexes.
        Assert.That(f.DataGridView1.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Name), [Is].EqualTo({
            "Column接收频率", "Column发射频率", "Column亚音频解码", "Column亚音频编码", "Column信道",
            "Column信令", "Column宽窄带", "Column繁忙禁发", "Column扫描添加", "Column发射功率"}))
        ' Only the untitled frame around the password goes without a text.
        Dim 待查 As New Stack(Of Control)({f})
        ' A depth-first walk with an explicit stack reaches every nested control, starting with
        ' the form itself.
        Do While 待查.Count > 0
            Dim c = 待查.Pop()
            For Each 子 As Control In c.Controls
                待查.Push(子)
            Next
            ' ButtonBase also covers check boxes and radio buttons; GroupBox3 is the one exempt
            ' control.
            If (TypeOf c Is Label OrElse TypeOf c Is ButtonBase OrElse TypeOf c Is GroupBox) AndAlso c IsNot f.GroupBox3 Then
                Assert.That(c.Text, [Is].Not.Empty, c.Name)
            End If
        Loop
        For Each 项 As ToolStripItem In f.ToolStrip1.Items
            ' Separators carry no text, so they are skipped.
            If TypeOf 项 IsNot ToolStripSeparator Then Assert.That(项.Text, [Is].Not.Empty, 项.Name)
        Next
    End Sub

    ''' <summary>
    ''' Each case gives the label clicked, the expected Language value, then the menu, squelch
    ''' label, receive-column header and first tone item in that language.
    ''' </summary>
    <TestCase("ToolStripLabel1", "zh-CHS", "文件(&F)", "静噪等级", "接收频率", "关")>
    <TestCase("ToolStripLabel繁", "zh-CHT", "文件(&F)", "靜噪等級", "接收頻率", "關")>
    <TestCase("ToolStripLabel2", "en", "&File", "Squelch Level", "RX Freq", "OFF")>
    Public Sub LanguageLabelSwitchesTextsAndKeepsTableAndOptions(ByVal 标签 As String, ByVal 语言 As String, ByVal 菜单 As String,
                                                                 ByVal 静噪 As String, ByVal 表头 As String, ByVal 关 As String)
        Dim f = Main()
        ' Starting in simplified Chinese means each case, the Chinese one included, begins from
        ' the same state, and the width value is taken from the Chinese list.
        f.ToolStripLabel1.PerformClick()
        f.DataGridView1("Column接收频率", 0).Value = "446.00625"
        f.DataGridView1("Column宽窄带", 0).Value = f.Column宽窄带.Items(1)
        f.ComboBox静噪等级.SelectedIndex = 7
        f.CheckBox扫描.Checked = True

        ' Items looks the label up by its Name.
        f.ToolStrip1.Items(标签).PerformClick()

        Assert.That(TH_1.publicva.Language, [Is].EqualTo(语言))
        Assert.That(f.文件FToolStripMenuItem.Text, [Is].EqualTo(菜单))
        Assert.That(f.Label1.Text, [Is].EqualTo(静噪))
        Assert.That(f.Column接收频率.HeaderText, [Is].EqualTo(表头))
        Assert.That(f.Column亚音频解码.Items(0), [Is].EqualTo(关))
        ' Kept through WriteLine_Text and ReadLine_Text around the switch.
        Assert.That(f.DataGridView1("Column接收频率", 0).Value, [Is].EqualTo("446.00625"))
        ' Compared with the new language's Items(1): the cell must now hold the translated text at
        ' the same index, not the Chinese string set before.
        Assert.That(f.DataGridView1("Column宽窄带", 0).Value, [Is].EqualTo(f.Column宽窄带.Items(1)))
        Assert.That(f.ComboBox静噪等级.SelectedIndex, [Is].EqualTo(7))
        Assert.That(f.CheckBox扫描.Checked, [Is].True)
    End Sub
End Class
