' Runs the form's serial-link polling timer and copies a received configuration image into the
' grid and option controls. Each Timer1 tick first counts RSR232Time down and Time_Count up. If
' F_RSR232_End is set, it finishes a read or a write; otherwise it either switches to the next COM
' port on timeout or drives resends and progress by RSR232State. Channel_Data_Byte is the shared
' buffer read by fixed offsets. FormClose lets another thread close the progress dialogs through
' Invoke. The label handlers change the UI culture and rebuild the text around a save and reload
' of the channel table.
Imports System.Threading
Imports System.Globalization
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim MaxFreq As Double = 47098750
    Dim MinFreq As Double = 40000000

    Dim CHANNELNUMBER As Integer = 16
    Public F_Freq As Boolean = True

    ''' <summary>
    ''' Single-bit masks that are combined to pull flag fields out of configuration bytes. For
    ''' example, Bit2 Or Bit3 = &amp;H0C selects a two-bit field, and shifting it right by 2 gives a
    ''' value from 0 to 3.
    ''' </summary>
    Dim Bit0 As Byte = &H1
    Dim Bit1 As Byte = &H2
    Dim Bit2 As Byte = &H4
    Dim Bit3 As Byte = &H8
    Dim Bit4 As Byte = &H10
    Dim Bit5 As Byte = &H20
    Dim Bit6 As Byte = &H40
    Dim Bit7 As Byte = &H80

    '*********************************************************************************************
    '***** 说明  线程1复杂的不要写在线程里面容易出错外部比接收到数据线程间调用填值 
    '***** 主界面初始化
    '*********************************************************************************************
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        '接收超时
        Dim A As Integer

        ' A VB bound of 16 gives 17 elements, 0 to 16. The text loops below fill only indices 0 to
        ' 15, so the last element stays zero when the text is decoded.
        Dim TempB(16) As Byte

        ' Five elements, but BitConverter.ToInt32 reads only the first four.
        Dim TempByte(4) As Byte
        Dim TEMPFreq As Double

        ' RSR232Time falls by one on each tick. The timeout branch acts only when it is exactly 0,
        ' and it then reloads the count from RSR232_DELAY.
        RSR232Time -= 1
        Time_Count += 1

        If F_RSR232_End Then
            Select Case RSR232Com
                ' Command 82 fills the UI from the buffer once the transfer has ended. Command 87
                ' only shows the final progress value.
                Case 82
                    读频提示框.ProgressBar读频.Value = ProgressValue
                    读频提示框.Label1.Text = "Byte:    " & String.Format("{0:D4}", ProgressValue)

                    ' Called after the last progress update and before any control is filled from
                    ' Channel_Data_Byte.
                    RSR232_OverTime_Exit()

                    If F_Debugging Then
                        ' Bytes 995 to 992 are copied in reverse order. On a little-endian
                        ' machine, ToInt32 then treats byte 992 as the most significant byte. The
                        ' result is divided by 100000.
                        TempByte(0) = Channel_Data_Byte(995)
                        TempByte(1) = Channel_Data_Byte(994)
                        TempByte(2) = Channel_Data_Byte(993)
                        TempByte(3) = Channel_Data_Byte(992)
                        TextBox参考晶体.Text = BitConverter.ToInt32(TempByte, 0) / 100000
                        ' Bytes 996 to 999 each hold two decimal digits, high nibble first.
                        ' Example: &H40 &H12 &H50 &H00 gives 40125000, and dividing by 100000
                        ' shows 401.25.
                        TEMPFreq += ((Channel_Data_Byte(996) And &HF0) >> 4) * 10000000
                        TEMPFreq += (Channel_Data_Byte(996) And &HF) * 1000000
                        TEMPFreq += ((Channel_Data_Byte(997) And &HF0) >> 4) * 100000
                        TEMPFreq += (Channel_Data_Byte(997) And &HF) * 10000
                        TEMPFreq += ((Channel_Data_Byte(998) And &HF0) >> 4) * 1000
                        TEMPFreq += (Channel_Data_Byte(998) And &HF) * 100
                        TEMPFreq += ((Channel_Data_Byte(999) And &HF0) >> 4) * 10
                        TEMPFreq += (Channel_Data_Byte(999) And &HF)
                        TextBox中频.Text = TEMPFreq / 100000
                        ' Scales a byte by 5/256. Example: &H80 is 128*5/256 = 2.5.
                        TextBox350电调电压.Text = (Channel_Data_Byte(1002) * 5) / &H100
                        TextBox370电调电压.Text = (Channel_Data_Byte(1003) * 5) / &H100
                        ' Adds 100/256 per count of byte 1001 to the 5/256 scaling of byte 1003.
                        TextBox390电调电压.Text = ((Channel_Data_Byte(1001) * 20 * 5) / &H100) + ((Channel_Data_Byte(1003) * 5) / &H100)
                    Else
                        ' The 16 channels here match the 16 records read by offset below. Changing
                        ' CHANNELNUMBER without the record layout misreads bytes.
                        For AA As Integer = 0 To CHANNELNUMBER - 1
                            ' Channel_Freq column 0 goes to the receive cell and column 4 to the
                            ' transmit cell of row AA.
                            DataGridView1.Item("Column接收频率", AA).Value = Channel_Freq(AA, 0)
                            DataGridView1.Item("Column发射频率", AA).Value = Channel_Freq(AA, 4)

                            F_None = False
                            ' A row counts as empty only when both frequency cells compare equal
                            ' to "". Such a row is handed to Channel_Nop and its other columns are
                            ' not filled.
                            If "" = DataGridView1.Item("Column接收频率", AA).Value Then
                                If "" = DataGridView1.Item("Column发射频率", AA).Value Then
                                    F_None = True
                                End If
                            End If

                            If F_None Then
                                Channel_Nop(AA)
                            Else
                                DataGridView1.Item("Column亚音频解码", AA).Value = CTCSS_DCS_Freq(AA, 0)
                                DataGridView1.Item("Column亚音频编码", AA).Value = CTCSS_DCS_Freq(AA, 2)

                                Try
                                    ' Record AA's flag byte sits at (AA+1)*16+12, so row 0 reads
                                    ' offset 28 (&H1C). Bits 0-1 index the busy-lockout list, and
                                    ' an index outside the list falls back to item 0.
                                    DataGridView1.Item("Column繁忙禁发", AA).Value = Column繁忙禁发.Items(Channel_Data_Byte(((AA + 1) * &H10) + &HC) And (Bit0 Or Bit1))
                                Catch ex As Exception
                                    DataGridView1.Item("Column繁忙禁发", AA).Value = Column繁忙禁发.Items(0)
                                End Try

                                ' Bit 5 selects the bandwidth item, bit 4 the scan-add item, and
                                ' bits 2-3 the power item (0 to 3).
                                DataGridView1.Item("Column宽窄带", AA).Value = Column宽窄带.Items((Channel_Data_Byte(((AA + 1) * &H10) + &HC) And Bit5) >> 5)
                                DataGridView1.Item("Column扫描添加", AA).Value = Column扫描添加.Items((Channel_Data_Byte(((AA + 1) * &H10) + &HC) And Bit4) >> 4)
                                DataGridView1.Item("Column发射功率", AA).Value = Column发射功率.Items((Channel_Data_Byte(((AA + 1) * &H10) + &HC) And (Bit2 Or Bit3)) >> 2)

                                Dim TEMP_INT As Integer = 0
                                Dim TEMP_FREQ As Double = 0
                                Try
                                    ' The receive frequency is compared with the first 14
                                    ' ChannelFreqTbl entries. A match at index i selects list item
                                    ' i+1. With no match the cell keeps its value, and a failed
                                    ' conversion is swallowed.
                                    TEMP_FREQ = DataGridView1.Item("Column接收频率", AA).Value
                                    For TEMP_INT = 0 To 13
                                        If TEMP_FREQ = ChannelFreqTbl(TEMP_INT) Then
                                            DataGridView1.Item("Column信道", AA).Value = Column信道.Items(TEMP_INT + 1)
                                            Exit For
                                        End If
                                    Next
                                Catch ex As Exception
                                End Try

                                ' Starts from the raw decode value. It is replaced below when that
                                ' value equals one of the 38 CTCSSTBL entries, whose index i
                                ' selects item i+1.
                                DataGridView1.Item("Column信令", AA).Value = CTCSS_DCS_Freq(AA, 0)

                                Try
                                    TEMP_FREQ = DataGridView1.Item("Column亚音频解码", AA).Value
                                    For TEMP_INT = 0 To 37
                                        If TEMP_FREQ = CTCSSTBL(TEMP_INT) Then
                                            DataGridView1.Item("Column信令", AA).Value = Column信令.Items(TEMP_INT + 1)
                                            Exit For
                                        End If
                                    Next
                                Catch ex As Exception
                                End Try
                            End If
                        Next

                        '其他
                        '省电
                        Try
                            ' Byte 928 packs three fields: bits 0-1 for power saving, bits 2-3 for
                            ' the off-network mode, and bit 4 for the alarm PTT ID checkbox. All
                            ' the assignments up to the serial-number text share one Try, so the
                            ' first failing one skips the rest.
                            ComboBox省电模式.SelectedIndex = (Channel_Data_Byte(928) And (Bit0 Or Bit1))
                            ComboBox脱网模式.SelectedIndex = ((Channel_Data_Byte(928) >> 2) And (Bit0 Or Bit1))
                            CheckBox报警并发PTTID.Checked = (Channel_Data_Byte(928) And Bit4) <> 0
                            ComboBox可再键时间.SelectedIndex = Channel_Data_Byte(929)
                            ComboBoxTOT预报警时间.SelectedIndex = Channel_Data_Byte(930)
                            ' These channel selections are stored 1-based and shown 0-based, so a
                            ' stored 1 selects index 0.
                            ComboBox双监控信道.SelectedIndex = Channel_Data_Byte(931) - 1
                            ComboBox主信道.SelectedIndex = Channel_Data_Byte(932) - 1
                            ComboBox扫描回复信道模式.SelectedIndex = Channel_Data_Byte(933)
                            ComboBox扫描指定信道.SelectedIndex = Channel_Data_Byte(934) - 1
                            ComboBox单独工作时间表.Text = Channel_Data_Byte(935)
                            ComboBox指定信道报警.SelectedIndex = Channel_Data_Byte(936)
                            ComboBox长按时间.SelectedIndex = Channel_Data_Byte(937)

                            ' The 16 bytes from &H3B0 to &H3BF are decoded with the system default
                            ' code page.
                            For A = 0 To (16 - 1)
                                TempB(A) = Channel_Data_Byte(A + &H3B0)
                            Next
                            TextBox电子串号.Text = New String(Encoding.Default.GetChars(TempB))
                        Catch ex As Exception
                        End Try

                        CheckBox按键音.Checked = (Channel_Data_Byte(960) And Bit0) <> 0
                        CheckBox省电.Checked = (Channel_Data_Byte(960) And Bit1) <> 0
                        CheckBox扫描.Checked = (Channel_Data_Byte(960) And Bit2) <> 0

                        ' Bit 3 is inverted: when it is set, the reject-emergency-alarm box is
                        ' cleared.
                        If (Channel_Data_Byte(960) And Bit3) Then
                            CheckBox拒绝紧急报警.Checked = False
                        Else
                            CheckBox拒绝紧急报警.Checked = True
                        End If

                        ' The two-bit field at bits 4-5 maps values 2 and 3 to the same index 2,
                        ' which the 2-entry list lacks, so the list then keeps its selection.
                        Try
                            If 3 = ((Channel_Data_Byte(960) >> 4) And (Bit0 Or Bit1)) Then
                                ComboBox语音报号.SelectedIndex = 2
                            Else
                                ComboBox语音报号.SelectedIndex = ((Channel_Data_Byte(960) >> 4) And (Bit0 Or Bit1))
                            End If
                        Catch ex As Exception
                        End Try

                        ' Bit 0 of byte 972 decides between using bits 6-7 of byte 960 as the
                        ' index and forcing index 4.
                        If (Channel_Data_Byte(972) And Bit0) Then
                            ComboBox紧急呼叫开关.SelectedIndex = ((Channel_Data_Byte(960) >> 6) And (Bit0 Or Bit1))
                        Else
                            ComboBox紧急呼叫开关.SelectedIndex = 4
                        End If

                        ' A byte beyond the list, such as an unprogrammed FF, keeps the selection.
                        Try
                            ComboBox静噪等级.SelectedIndex = Channel_Data_Byte(961)
                        Catch ex As Exception
                        End Try

                        ' A failed selection here falls back to index 3 instead of keeping the old
                        ' one.
                        Try
                            ComboBox监听.SelectedIndex = Channel_Data_Byte(962)
                        Catch ex As Exception
                            ComboBox监听.SelectedIndex = 3
                        End Try

                        Try
                            ComboBox超时禁发.SelectedIndex = Channel_Data_Byte(963)
                        Catch ex As Exception
                        End Try

                        Try
                            ' One Try covers everything through the PTT ID text, so an
                            ' out-of-range value stops all later settings in this block.
                            ComboBox声控延时时间.SelectedIndex = Channel_Data_Byte(964) - 1
                            ComboBox尾音消除.SelectedIndex = (Channel_Data_Byte(965) And (Bit0 Or Bit1))
                            ComboBoxPTTID.SelectedIndex = ((Channel_Data_Byte(965) >> 2) And (Bit0 Or Bit1))

                            CheckBox声控开关.Checked = (Channel_Data_Byte(965) And Bit4) <> 0
                            ComboBox功率.SelectedIndex = ((Channel_Data_Byte(965) >> 5) And Bit0)
                            CheckBox侧音.Checked = (Channel_Data_Byte(965) And Bit6) <> 0

                            ComboBox优先信道.SelectedIndex = Channel_Data_Byte(966)

                            ' The low nibble selects the long-press action and the high nibble the
                            ' short-press action. Example: &H31 gives long 1 and short 3.
                            ComboBox侧键1长按.SelectedIndex = (Channel_Data_Byte(967) And (Bit0 Or Bit1 Or Bit2 Or Bit3))
                            ComboBox侧键1短按.SelectedIndex = ((Channel_Data_Byte(967) >> 4) And (Bit0 Or Bit1 Or Bit2 Or Bit3))

                            ComboBox侧键2长按.SelectedIndex = (Channel_Data_Byte(968) And (Bit0 Or Bit1 Or Bit2 Or Bit3))
                            ComboBox侧键2短按.SelectedIndex = ((Channel_Data_Byte(968) >> 4) And (Bit0 Or Bit1 Or Bit2 Or Bit3))

                            ComboBox首位码延时时间.SelectedIndex = Channel_Data_Byte(969) - 1
                            ComboBox双音码静音时间.SelectedIndex = (Channel_Data_Byte(970))
                            ComboBox双音码延时时间.SelectedIndex = (Channel_Data_Byte(971))

                            ' The 16 bytes from &H3D0 hold one code per character. Values 0-9 get
                            ' +48 ('0'-'9'), 10-13 get +55 ('A'-'D'), 14 becomes '*', 15 becomes
                            ' '#', and &HFF becomes a zero character. Other values above 9 also
                            ' get +55.
                            For A = 0 To (16 - 1)
                                TempB(A) = Channel_Data_Byte(A + &H3D0)
                                Select Case TempB(A)
                                    Case 14
                                        TempB(A) = &H2A
                                    Case 15
                                        TempB(A) = &H23
                                    Case &HFF
                                        TempB(A) = 0
                                    Case Else
                                        If (TempB(A) > 9) Then
                                            TempB(A) += 55
                                        Else
                                            TempB(A) += 48
                                        End If
                                End Select
                            Next
                            TextBoxPTTID码.Text = New String(Encoding.Default.GetChars(TempB))
                        Catch ex As Exception
                        End Try
                    End If
                Case 87
                    写频提示框.ProgressBar写频.Value = ProgressValue
                    写频提示框.Label1.Text = "Byte:    " & String.Format("{0:D4}", ProgressValue)
            End Select
        Else
            ' COM_Count counts the ports tried. Once it exceeds the number of listed ports, the
            ' timer stops and the message is shown. A Language value other than the three listed
            ' shows no message but still exits.
            If 0 = RSR232Time Then
                COM_Count += 1
                If COM_Count > COMToolStripMenuItem.ComboBox.Items.Count Then
                    Timer1.Enabled = False
                    Select Case Language
                        Case "en"
                            MsgBox("Transmission interruption, please check connections and try again!!!", MsgBoxStyle.Exclamation, Type)
                        Case "zh-CHS"
                            MsgBox("传输中断请检测线路连接后重试!!!", MsgBoxStyle.Exclamation, Type)
                        Case "zh-CHT"
                            MsgBox("傳輸中斷請檢測線路連接後重試!!!", MsgBoxStyle.Exclamation, Type)
                    End Select
                    RSR232_OverTime_Exit()
                Else
                    ' DiscardNull is not set: Mono's SerialPort throws NotImplementedException for
                    ' it, and dropping 0 bytes would corrupt the channel data anyway.
                    If SerialPort1.IsOpen Then
                        ' The current port is closed after a 500 ms wait and a DoEvents pass. Only
                        ' then is PortName changed, because the port name cannot be changed while
                        ' the port is open.
                        Thread.Sleep(500)
                        Application.DoEvents()
                        SerialPort1.Close()
                    End If
                    COM_SelectIndex += 1
                    If COM_SelectIndex >= COMToolStripMenuItem.ComboBox.Items.Count Then
                        ' The port index wraps to the first entry.
                        COM_SelectIndex = 0
                    End If
                    COMToolStripMenuItem.ComboBox.SelectedIndex = COM_SelectIndex
                    ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text
                    SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text
                    RSR232Time = RSR232_DELAY
                    ' A busy or missing port stays closed, sends nothing, and is left when
                    ' RSR232Time runs out.
                    Try
                        SerialPort1.Open()
                    Catch ex As Exception
                    End Try
                    ' A send is made right after the port is reopened and RSR232Time is reloaded,
                    ' so each port gets a full timeout window.
                    rsr232_Send_First()
                End If
            Else
                ' In state 0 the first frame is resent every 2 ticks. In state 2 only the progress
                ' dialog of the current command is refreshed. Other states do nothing on this
                ' tick.
                Select Case RSR232State
                    Case 0
                        If Time_Count >= 2 Then
                            Time_Count = 0
                            rsr232_Send_First()
                        End If
                    Case 2
                        Select Case RSR232Com
                            Case 82
                                读频提示框.ProgressBar读频.Value = ProgressValue
                                读频提示框.Label1.Text = "Byte:    " & String.Format("{0:D4}", ProgressValue)
                            Case 87
                                写频提示框.ProgressBar写频.Value = ProgressValue
                                写频提示框.Label1.Text = "Byte:    " & String.Format("{0:D4}", ProgressValue)
                        End Select
                End Select
            End If
        End If

    End Sub

    ''' <summary>
    ''' The delegate lets FormClose run CloseForm on the form's UI thread when it is called from
    ''' another thread, such as the serial receive thread.
    ''' </summary>
    Delegate Sub DelegateForm(ByVal name As String)
    Public Sub FormClose(ByVal name As String)
        Me.Invoke(New DelegateForm(AddressOf CloseForm), name)
    End Sub

    '窗体关闭
    Public Sub CloseForm(ByVal name As String)
        ' Re-enables the button, resets the bar and then closes the dialog. A name other than the
        ' two listed is ignored.
        Select Case name
            Case "读频提示框"
                读频提示框.Button1.Enabled = True
                读频提示框.ProgressBar读频.Value = 0
                读频提示框.Close()
            Case "写频提示框"
                写频提示框.Button1.Enabled = True
                写频提示框.ProgressBar写频.Value = 0
                写频提示框.Close()
        End Select
    End Sub

    '窗体初始化
    Public Sub New()
        '初始化
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(Language)
        ' 该调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        ' The option lists are filled here, because Form1_Load selects their items before its own
        ' Language_rs call.
        Language_rs()

    End Sub

    ''' <summary>
    ''' WriteLine_Text runs before the culture change and Language_rs, and ReadLine_Text runs after
    ''' them. The order brings the channel table back once the controls are rebuilt.
    ''' </summary>
    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click
        WriteLine_Text("信道表")
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("zh-CHS")
        Language_rs()
        ReadLine_Text("信道表")
    End Sub

    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click
        WriteLine_Text("信道表")
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        Language_rs()
        ReadLine_Text("信道表")
    End Sub

    Private Sub ToolStripLabel繁_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel繁.Click
        WriteLine_Text("信道表")
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("zh-CHT")
        Language_rs()
        ReadLine_Text("信道表")
    End Sub

    ''' <summary>
    ''' An empty handler stops DataGridView from showing its default error dialog. That dialog would
    ''' otherwise appear when a stored cell value is not in a combo column's list.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
    End Sub

End Class
