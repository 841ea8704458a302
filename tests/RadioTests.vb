Imports System.Diagnostics
Imports System.IO
Imports TH_1

''' <summary>
''' Read and write against the stand-in radio, started for each test on its own port link with a
''' known memory image.
''' </summary>
Public Class RadioTests
    ''' <summary>
    ''' The radio process creates this path as a link to its port and removes it on SIGTERM.
    ''' </summary>
    Const Port As String = "/dev/ttyUSB6"
    ''' <summary>
    ''' Fresh temp file per start; write tests read it back whole to compare.
    ''' </summary>
    Dim memFile As String
    Dim radio As Process
    ''' <summary>
    ''' 1024-byte memory image, rebuilt on every SetUp so a test can edit it and restart the radio.
    ''' </summary>
    Dim image(1023) As Byte

    ''' <summary>
    ''' The image: filler everywhere, channel 0 and 1 set, channels 2 to 15 empty (all FF), valid
    ''' options, a serial number, a PTT ID code and the parameters.
    ''' </summary>
    <SetUp>
    Public Sub StartRadio()
        ' Filler (i*7+3) And &HFF makes neighbouring bytes differ by 7 (i=0 gives 3, i=1 gives 10,
        ' i=37 gives 6), so a stray write shows in the whole-file comparisons.
        For i = 0 To 1023 : image(i) = CByte((i * 7 + 3) And &HFF) : Next
        ' Channel 0: 446.00625 both ways, decode 67.0, encode D023N, flags high power (2),
        ' narrow, scan add, busy lock 1, and bits 6-7 set that nothing decodes.
        Array.Copy(New Byte() {&H44, &H60, &H6, &H25, &H44, &H60, &H6, &H25, &H6, &H70, &H80, &H23, &HF9}, 0, image, 16, 13)
        ' Channel 1: receive 462.5625, transmit 464.125, decode D754I, encode off, flags 0.
        Array.Copy(New Byte() {&H46, &H25, &H62, &H50, &H46, &H41, &H25, &H0, &HC7, &H54, &HFF, &HFF, &H0}, 0, image, 32, 13)
        ' 224 bytes is 14 channels of 16: channel n starts at 16+16n, so channel 2 starts at 48
        ' and channel 15 ends at 271.
        For i = 48 To 271 : image(i) = &HFF : Next
        Array.Copy(New Byte() {&HE5, 2, 5, 1, 0, 2, 3, 10, 1, 4}, 0, image, 928, 10)
        Array.Copy(New Byte() {&H15, 3, 1, 7, 3, &H6E, 0, &H21, &H43, 4, 6, 5, &H2}, 0, image, 960, 13)
        Array.Copy(Text.Encoding.ASCII.GetBytes("TH1-SN-000012345"), 0, image, &H3B0, 16)
        ' The whole 16-byte area is FF before its first five bytes are set, so its unused tail
        ' stays FF.
        For i = &H3D0 To &H3DF : image(i) = &HFF : Next
        Array.Copy(New Byte() {1, 2, 10, 14, 15}, 0, image, &H3D0, 5)
        Array.Copy(New Byte() {0, &H13, &H88, 0, &H45, 0, 0, 0, 0, 1, 64, 128}, 0, image, 992, 12)
        Connect()
    End Sub

    ''' <summary>Starts the radio on a memory file holding the image, and chooses its port.</summary>
    Private Sub Connect()
        memFile = Path.GetTempFileName()
        File.WriteAllBytes(memFile, image)
        ' A link left by an earlier run would satisfy the wait below before the new radio is up.
        If File.Exists(Port) Then File.Delete(Port)
        radio = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(Root, "stubs/radio/bin/Debug/net48/Radio.exe") & """ """ & memFile & """ " & Port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Waits up to 20 seconds for the link to appear.
        Assert.That(Pump(Function() File.Exists(Port), 20), "radio link")

        Dim f = Main()
        ' Clearing before the rescan leaves only the ports present now, then the link is chosen.
        f.COMToolStripMenuItem.ComboBox.Items.Clear()
        f.GetSerialPortNames()
        f.COMToolStripMenuItem.ComboBox.SelectedItem = Port
        ' Other tests leave half-filled rows behind.
        For i = 0 To 15 : f.Channel_Nop(i) : Next
        ' Tests that need the flag set it after SetUp; cleared here so each test starts with it
        ' off.
        publicva.F_Debugging = False
    End Sub

    <TearDown>
    Public Sub StopRadio()
        ' SIGTERM lets the radio remove its link.
        Process.Start("kill", "-TERM " & radio.Id).WaitForExit()
        radio.WaitForExit(5000)
        File.Delete(memFile)
        publicva.F_Debugging = False
        Main().RSR232_Exit()
    End Sub

    ''' <summary>The list is rescanned when opened: the chosen port stays chosen when a port before it has gone.</summary>
    <Test>
    Public Sub RescanKeepsTheChosenPort()
        ' Example: the list becomes [/dev/ttyUSB9, Port] with index 1 chosen; the rescan drops the
        ' absent ttyUSB9, so keeping the index instead of the text would lose Port.
        Dim 列表 = Main().COMToolStripMenuItem.ComboBox
        列表.Items.Insert(0, "/dev/ttyUSB9")
        列表.SelectedItem = Port
        Main().COMToolStripMenuItem.PerformClick()
        Assert.That(列表.Text, [Is].EqualTo(Port))
    End Sub

    ''' <summary>Runs the dialog's Button1 and waits until the transfer has ended.</summary>
    Private Sub Transfer(ByVal dialog As Form, ByVal button As Button)
        dialog.Show()
        button.PerformClick()
        ' Timer1 runs for the length of a transfer; up to 30 s is allowed for it to stop.
        Assert.That(Pump(Function() Not Main().Timer1.Enabled, 30), "transfer ends")
    End Sub

    Private Sub Read()
        Transfer(TH_1.My.MyProject.Forms.读频提示框, TH_1.My.MyProject.Forms.读频提示框.Button1)
    End Sub

    Private Sub Write()
        Transfer(TH_1.My.MyProject.Forms.写频提示框, TH_1.My.MyProject.Forms.写频提示框.Button1)
    End Sub

    <Test>
    Public Sub ReadFillsTheTableAndTheOptions()
        Dim f = Main()
        Read()
        Dim g = f.DataGridView1
        Assert.That(g.Item("Column接收频率", 0).Value, [Is].EqualTo("446.00625"))
        Assert.That(g.Item("Column亚音频解码", 0).Value, [Is].EqualTo("67.0"))
        Assert.That(g.Item("Column亚音频编码", 0).Value, [Is].EqualTo("D023N"))
        Assert.That(g.Item("Column发射功率", 0).Value, [Is].EqualTo(f.Column发射功率.Items(2)))
        Assert.That(g.Item("Column宽窄带", 0).Value, [Is].EqualTo(f.Column宽窄带.Items(1)))
        Assert.That(g.Item("Column扫描添加", 0).Value, [Is].EqualTo(f.Column扫描添加.Items(1)))
        Assert.That(g.Item("Column繁忙禁发", 0).Value, [Is].EqualTo(f.Column繁忙禁发.Items(1)))
        Assert.That(g.Item("Column接收频率", 1).Value, [Is].EqualTo("462.56250"))
        Assert.That(g.Item("Column发射频率", 1).Value, [Is].EqualTo("464.12500"))
        Assert.That(g.Item("Column亚音频解码", 1).Value, [Is].EqualTo("D754I"))
        Assert.That(g.Item("Column亚音频编码", 1).Value, [Is].EqualTo(f.Column亚音频编码.Items(0)))
        Assert.That(g.Item("Column发射功率", 1).Value, [Is].EqualTo(f.Column发射功率.Items(0)))
        ' Channel 2 is all FF in the image and must read as an empty row.
        Assert.That(g.Item("Column接收频率", 2).Value, [Is].EqualTo(""))
        Assert.That(f.ComboBox脱网模式.SelectedIndex, [Is].EqualTo(1))
        Assert.That(f.ComboBox双监控信道.SelectedIndex, [Is].EqualTo(0))
        Assert.That(f.ComboBox单独工作时间表.Text, [Is].EqualTo("10"))
        Assert.That(f.CheckBox扫描.Checked And f.CheckBox拒绝紧急报警.Checked And Not f.CheckBox省电.Checked)
        Assert.That(f.ComboBox紧急呼叫开关.SelectedIndex, [Is].EqualTo(4))
        Assert.That(f.ComboBox静噪等级.SelectedIndex, [Is].EqualTo(3))
        Assert.That(f.ComboBox侧键1短按.SelectedIndex, [Is].EqualTo(2))
        Assert.That(f.TextBoxPTTID码.Text, Does.StartWith("12A*#"))
        Assert.That(f.TextBox电子串号.Text, Does.StartWith("TH1-SN-000012345"))
        ' The port must be closed once the transfer ends.
        Assert.That(f.SerialPort1.IsOpen, [Is].False)
    End Sub

    ''' <summary>Unprogrammed (FF) voice, squelch, time-out and emergency bytes leave those lists as they were; the options after them still show.</summary>
    <Test>
    Public Sub ReadOfUnprogrammedOptionsShowsTheOthers()
        ' The memory file is written only when the radio starts, so the edited image needs a stop
        ' and a new Connect; TearDown then stops the new process.
        StopRadio()
        image(960) = &HFF : image(961) = &HFF : image(963) = &HFF : image(972) = &HFF
        Connect()
        Dim f = Main()
        ' All three lists start at 0, so the nonzero indexes asserted afterwards can only come
        ' from the read.
        f.ComboBox紧急呼叫开关.SelectedIndex = 0 : f.ComboBox监听.SelectedIndex = 0 : f.ComboBox侧键1短按.SelectedIndex = 0
        Read()
        Assert.That(f.ComboBox紧急呼叫开关.SelectedIndex, [Is].EqualTo(3))
        Assert.That(f.ComboBox监听.SelectedIndex, [Is].EqualTo(1))
        Assert.That(f.ComboBox侧键1短按.SelectedIndex, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub WriteOfAnEditedTableChangesExactlyItsBytes()
        Dim f = Main()
        Read()
        Dim g = f.DataGridView1
        g.Item("Column接收频率", 2).Value = "446.09375"
        g.Item("Column发射频率", 2).Value = "446.09375"
        g.Item("Column亚音频解码", 2).Value = "D023I"
        g.Item("Column亚音频编码", 2).Value = "100.0"
        g.Item("Column发射功率", 2).Value = f.Column发射功率.Items(1)
        g.Item("Column宽窄带", 2).Value = f.Column宽窄带.Items(0)
        g.Item("Column扫描添加", 2).Value = f.Column扫描添加.Items(1)
        g.Item("Column繁忙禁发", 2).Value = f.Column繁忙禁发.Items(2)
        ' Clearing row 1 must turn its bytes, 32 to 47, to FF on write.
        f.Channel_Nop(1)
        f.ComboBox静噪等级.SelectedIndex = 7
        f.TextBoxPTTID码.Text = "9D"
        Write()

        Dim expected = CType(image.Clone(), Byte())
        ' Row 2's record goes at 48, that is 16 + 2×16.
        Array.Copy(New Byte() {&H44, &H60, &H93, &H75, &H44, &H60, &H93, &H75, &HC0, &H23, &H10, &H0, &HD6}, 0, expected, 48, 13)
        For i = 32 To 47 : expected(i) = &HFF : Next
        ' Squelch index 7 lands in byte 961.
        expected(961) = 7
        ' The two-character code fills &H3D0 and &H3D1, and the next three bytes that the old
        ' five-character code used go back to FF.
        expected(&H3D0) = 9 : expected(&H3D1) = 13
        For i = &H3D2 To &H3D4 : expected(i) = &HFF : Next
        ' A whole-file comparison: every byte not set above, filler included, must come back
        ' unchanged.
        Assert.That(File.ReadAllBytes(memFile), [Is].EqualTo(expected))
        Assert.That(f.SerialPort1.IsOpen, [Is].False)

        ' Reading back checks that the inverted DCS tone survives and that the cleared row reads
        ' empty.
        Read()
        Assert.That(g.Item("Column亚音频解码", 2).Value, [Is].EqualTo("D023I"))
        Assert.That(g.Item("Column接收频率", 1).Value, [Is].EqualTo(""))
    End Sub

    <Test>
    Public Sub ParameterReadShowsCrystalIFAndVoltages()
        Dim f = Main()
        ' With the flag set, the read is expected to fill the parameter boxes checked below.
        publicva.F_Debugging = True
        Read()
        Assert.That(CDbl(f.TextBox参考晶体.Text), [Is].EqualTo(12.8))
        Assert.That(CDbl(f.TextBox中频.Text), [Is].EqualTo(450))
        Assert.That(CDbl(f.TextBox350电调电压.Text), [Is].EqualTo(1.25))
        Assert.That(CDbl(f.TextBox370电调电压.Text), [Is].EqualTo(2.5))
        Assert.That(CDbl(f.TextBox390电调电压.Text), [Is].EqualTo(2.890625))
    End Sub

    <Test>
    Public Sub ParameterWriteChangesOnlyCrystalAndIF()
        Dim f = Main()
        publicva.F_Debugging = True
        Read()
        f.TextBox参考晶体.Text = "26"
        f.TextBox中频.Text = "455"
        Write()
        Dim expected = CType(image.Clone(), Byte())
        ' Only bytes 992 to 999 may differ from the image.
        Array.Copy(New Byte() {0, &H27, &HAC, &H40, &H45, &H50, 0, 0}, 0, expected, 992, 8)
        Assert.That(File.ReadAllBytes(memFile), [Is].EqualTo(expected))
    End Sub

    <Test>
    Public Sub CancelStopsTheTransfer()
        Dim f = Main()
        Dim dialog = TH_1.My.MyProject.Forms.读频提示框
        dialog.Show()
        ' Cancel follows the start with no pumping in between, so it runs before any timer tick.
        dialog.Button1.PerformClick()
        dialog.Button2.PerformClick()
        Assert.That(f.SerialPort1.IsOpen, [Is].False)
        Assert.That(f.Timer1.Enabled, [Is].False)
        Dim count = publicva.ProgressValue
        ' An always-false condition simply runs the message loop for one second; the progress must
        ' not move in that time.
        Pump(Function() False, 1)
        Assert.That(publicva.ProgressValue, [Is].EqualTo(count))
        Assert.That(publicva.F_RSR232_End, [Is].False)
    End Sub

    ''' <summary>Every branch of a frequency and a tone, written from the grid and decoded back.</summary>
    <Test>
    Public Sub FieldsEncodeAndDecodeInEveryForm()
        Dim f = Main()
        Dim g = f.DataGridView1
        ' The shared byte array that Channel_Data_Write fills from the grid; row 3's 16 bytes
        ' start at 64, that is 16 + 3×16.
        Dim b = publicva.Channel_Data_Byte
        ' Every flag column gets its first item, so the flag byte is the same on each pass.
        For Each c In {f.Column发射功率, f.Column宽窄带, f.Column扫描添加, f.Column繁忙禁发}
            g.Item(c.Name, 3).Value = c.Items(0)
        Next
        ' A CTCSS tone, a normal and an inverted DCS tone, and the first list item each go through
        ' write and decode in both tone columns.
        For Each t In New Object() {"67.0", "D023N", "D023I", f.Column亚音频解码.Items(0)}
            g.Item("Column接收频率", 3).Value = "136.00000"
            g.Item("Column发射频率", 3).Value = ""
            g.Item("Column亚音频解码", 3).Value = t
            g.Item("Column亚音频编码", 3).Value = t
            f.Channel_Data_Write()
            Assert.That(f.Channel_Freq(3, 0), [Is].EqualTo("136.00000"))
            Assert.That(f.Channel_Freq(3, 4), [Is].EqualTo(""))
            Assert.That(f.CTCSS_DCS_Freq(3, 0), [Is].EqualTo(t))
            Assert.That(f.CTCSS_DCS_Freq(3, 2), [Is].EqualTo(t))
        Next
        ' These bytes come from the last pass, where both tones were Items(0).
        Assert.That(New Byte() {b(64), b(65), b(66), b(67), b(68), b(72), b(73)}, [Is].EqualTo(New Byte() {&H13, &H60, 0, 0, &HFF, &HFF, &HFF}))
        ' A second CTCSS value must change bytes 72 and 73 as shown.
        g.Item("Column亚音频解码", 3).Value = "250.3"
        f.Channel_Data_Write()
        Assert.That(New Byte() {b(72), b(73)}, [Is].EqualTo(New Byte() {&H25, &H3}))
        ' A cleared row writes as 16 bytes of FF, like the empty channels in the image.
        f.Channel_Nop(3)
        f.Channel_Data_Write()
        Assert.That(New ArraySegment(Of Byte)(b, 64, 16), Has.All.EqualTo(&HFF))
    End Sub

    ''' <summary>A radio that never answers: every listed port is tried, then the interruption message.</summary>
    <Test>
    Public Sub SilentRadioEndsInTheInterruptionMessageAfterEveryPort()
        Dim f = Main()
        ' SIGSTOP freezes the radio, so it never answers while its link stays; the Finally resumes
        ' it so TearDown's SIGTERM can be handled.
        Process.Start("kill", "-STOP " & radio.Id).WaitForExit()
        ' A listed port that has gone can't be opened, and the search goes on past it.
        f.COMToolStripMenuItem.ComboBox.Items.Add("/dev/ttyUSB9")
        Dim 标题 As String = Nothing
        ' Checks every 100 ms for a message box by its type name, records its title and closes it
        ' so the read can finish.
        Dim 关闭 As New Timer With {.Interval = 100}
        AddHandler 关闭.Tick, Sub()
                                For Each 窗体 As Form In Application.OpenForms
                                    If 窗体.GetType().Name = "MessageBoxForm" Then 标题 = 窗体.Text : 窗体.Close() : Exit For
                                Next
                            End Sub
        关闭.Start()
        Try
            Read()
        Finally
            关闭.Stop()
            Process.Start("kill", "-CONT " & radio.Id).WaitForExit()
        End Try
        Assert.That(标题, [Is].EqualTo(publicva.Type))
        ' After the search the counter must stand one above the number of listed ports.
        Assert.That(publicva.COM_Count, [Is].EqualTo(f.COMToolStripMenuItem.ComboBox.Items.Count + 1))
        ' Or joins the two: both the port and the dialog must be closed.
        Assert.That(f.SerialPort1.IsOpen Or TH_1.My.MyProject.Forms.读频提示框.Visible, [Is].False)
    End Sub
End Class
