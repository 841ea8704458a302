Imports System.Threading

Partial Public Class Form1
    Inherits Form

    ' Mono 下 SerialPort 不发 DataReceived, 串口由这条线程接收。它只存字节和推进状态, 界面留给 Timer1 和 FormClose。
    Dim 接收线程 As Thread

#Region "串口通信"
    ''' <summary>
    ''' 开始一次读频(82)或写频(87): 从 page, address 起, 每帧 RSR232ByteJS 个字节。
    ''' 串口打不开时置 F_COM_OpenFailed, 提示后什么都不启动。
    ''' </summary>
    Public Sub RSR232_Start(ByVal com As Byte, ByVal page As Byte, ByVal address As Byte)
        ' Every counter and flag of the previous transfer is reset before the port is touched.
        ' This means a half-received frame, old progress or a stale end flag cannot carry into
        ' this transfer. RSR232Time starts at RSR232_DELAY, the same value the receiver reloads
        ' after each good reply.
        RSR232Com = com
        RSR232Page = page
        RSR232Add = address
        RSR232State = 0
        Rsr232Received_JS = 0
        ProgressValue = 0
        Time_Count = 0
        RSR232Time = RSR232_DELAY
        F_RSR232_End = False
        F_COM_OpenFailed = False
        COM_Count = 0
        COM_SelectIndex = COMToolStripMenuItem.ComboBox.SelectedIndex

        Try
            ' The port name is the text shown in the COM menu's combo box, not its index.
            SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text
            SerialPort1.Open()
        Catch ex As Exception
            F_COM_OpenFailed = True
            Select Case Language
                Case "en"
                    MsgBox("The serial port can't be opened, please check the port and try again!!!", MsgBoxStyle.Exclamation, Type)
                Case "zh-CHS"
                    MsgBox("串口无法打开，请检查端口后重试!!!", MsgBoxStyle.Exclamation, Type)
                Case "zh-CHT"
                    MsgBox("串口無法打開，請檢查端口後重試!!!", MsgBoxStyle.Exclamation, Type)
            End Select
            Exit Sub
        End Try

        接收线程 = New Thread(AddressOf RSR232_Receive)
        接收线程.IsBackground = True
        接收线程.Start()
        ' The receive thread is already polling before the first frame goes out. After this first
        ' frame, each further frame is sent from the receive thread as soon as the previous reply
        ' checks out.
        Timer1.Enabled = True
        rsr232_Send_First()
    End Sub

    ''' <summary>
    ''' 取消: 停 Timer1 和接收, 关串口。不等接收线程, 因为写频结束时是那条线程借 Invoke 调到这里。
    ''' </summary>
    Public Sub RSR232_Exit()
        ' Clearing 接收线程 is what stops the receive loop, because that loop runs only while the
        ' field still refers to its own thread. No Join is done.
        Timer1.Enabled = False
        接收线程 = Nothing
        SerialPort1.Close()
    End Sub

    ''' <summary>
    ''' 超时、读频完成和写频完成时的收尾: 同 RSR232_Exit, 再关掉当前传输的提示框。
    ''' </summary>
    Public Sub RSR232_OverTime_Exit()
        RSR232_Exit()
        ' Any command other than 82 is treated as a write, so the write prompt is closed.
        If RSR232Com = 82 Then
            CloseForm("读频提示框")
        Else
            CloseForm("写频提示框")
        End If
    End Sub

    ''' <summary>
    ''' 发送当前页和地址的帧: 读频 4 字节 82,页,地址,个数; 写频再跟上个数个数据。
    ''' 页和地址只在收到应答后才推进, 所以在状态 0 下这就是第一帧。Timer1 换到打不开的端口时不发。
    ''' </summary>
    Public Sub rsr232_Send_First()
        ' Example: reading page 1, address 32 with RSR232ByteJS 32 sends 82,1,32,32. Writing sends
        ' 87,1,32,32 followed by 32 data bytes, 36 bytes in all.
        Dim 长度 As Integer = 4
        Rsr232SendBuffer(0) = RSR232Com
        Rsr232SendBuffer(1) = RSR232Page
        Rsr232SendBuffer(2) = RSR232Add
        Rsr232SendBuffer(3) = RSR232ByteJS
        If RSR232Com = 87 Then
            ' The data source offset is page*256+address, so page 1, address 32 copies from
            ' Channel_Data_Byte index 288.
            Array.Copy(Channel_Data_Byte, RSR232Page * 256 + RSR232Add, Rsr232SendBuffer, 4, RSR232ByteJS)
            长度 += RSR232ByteJS
        End If
        ' A closed port sends nothing and raises no error, so the transfer then waits until Timer1
        ' acts.
        If SerialPort1.IsOpen Then SerialPort1.Write(Rsr232SendBuffer, 0, 长度)
    End Sub

    ' 接收线程: 不阻塞在 Read 上(关串口叫不醒它), 只在有字节时读。Timer1 换端口时串口会关了再开, 其间的异常只是跳过。
    Private Sub RSR232_Receive()
        ' One Read returns at most 256 of the bytes waiting. Each byte is fed to the frame parser
        ' in order.
        Dim 数据(255) As Byte
        Dim 个数 As Integer
        Do While 接收线程 Is Thread.CurrentThread
            Try
                If SerialPort1.BytesToRead > 0 Then
                    个数 = SerialPort1.Read(数据, 0, 数据.Length)
                    For i As Integer = 0 To 个数 - 1
                        RSR232_Received(数据(i))
                    Next
                End If
            Catch ex As Exception
                ' An exception drops any partial frame, so the next frame must again start with
                ' the command byte.
                Rsr232Received_JS = 0
            End Try
            ' The 1 ms sleep keeps the polling loop from spinning at full CPU.
            Thread.Sleep(1)
        Loop
    End Sub

    ' 收一个字节。应答头是 命令,页,地址,个数; 读频应答后面还有个数个数据。头和最后发出的帧不同的应答整个丢掉。
    Private Sub RSR232_Received(ByVal 字节 As Byte)
        ' This is how the parser resynchronises. While no frame is in progress, every byte other
        ' than the current command byte is skipped.
        If Rsr232Received_JS = 0 And 字节 <> RSR232Com Then Exit Sub
        Rsr232ReceivedBuffer(Rsr232Received_JS) = 字节
        Rsr232Received_JS += 1
        If Rsr232Received_JS < 4 Then Exit Sub
        ' A read reply is 4 header bytes plus the count byte's number of data bytes, so a count of
        ' 32 needs 36 bytes. A write reply is the 4-byte header only.
        If RSR232Com = 82 And Rsr232Received_JS < 4 + Rsr232ReceivedBuffer(3) Then Exit Sub
        ' The count is reset before the header check, so a rejected reply is simply discarded and
        ' the next byte starts a fresh frame.
        Rsr232Received_JS = 0

        ' The reply must echo the exact command, page, address and count last sent. Otherwise the
        ' page and address are not advanced and the frame is not re-sent here.
        For i As Integer = 0 To 3
            If Rsr232ReceivedBuffer(i) <> Rsr232SendBuffer(i) Then Exit Sub
        Next

        Dim 地址 As Integer = RSR232Page * 256 + RSR232Add
        If RSR232Com = 82 Then
            Array.Copy(Rsr232ReceivedBuffer, 4, Channel_Data_Byte, 地址, RSR232ByteJS)
        End If
        RSR232State = 2
        RSR232Time = RSR232_DELAY
        ' Page and address advance as one flat offset. Example: page 0, address 224 plus 32 gives
        ' 256, which becomes page 1, address 0.
        ProgressValue += RSR232ByteJS
        地址 += RSR232ByteJS
        RSR232Page = 地址 \ 256
        RSR232Add = 地址 Mod 256

        ' 参数读频 32 字节, 参数写频 8 字节, 其余 1024 字节
        If ProgressValue < If(F_Debugging, If(RSR232Com = 82, 32, 8), 1024) Then
            ' Progress counts bytes acknowledged, so with 32-byte frames a normal transfer takes
            ' 32 replies to reach 1024.
            rsr232_Send_First()
        ElseIf RSR232Com = 82 Then
            ' 读完: Timer1 收尾并把数据填到界面
            F_RSR232_End = True
        Else
            ' 写完: 和超时一样收尾, 在界面线程上做
            F_RSR232_End = True
            ' Invoke waits for the UI thread to run RSR232_OverTime_Exit. That call clears 接收线程,
            ' so once Invoke returns the loop condition fails and this thread ends.
            Me.Invoke(New MethodInvoker(AddressOf RSR232_OverTime_Exit))
        End If
    End Sub
#End Region

#Region "数据转换"
    ''' <summary>
    ''' 信道 channel 在 offset 处的频率: 8 位 BCD, 单位 10Hz, 高位在前; FF FF FF FF 为空。
    ''' </summary>
    Public Function Channel_Freq(ByVal channel As Integer, ByVal offset As Integer) As String
        ' Each channel occupies 16 bytes, with channel 0 at 0x10. Channel 2 with offset 4 starts
        ' at 0x34.
        Dim 位置 As Integer = (channel + 1) * &H10 + offset
        Dim 数字 As String = ""
        For i As Integer = 0 To 3
            数字 &= Channel_Data_Byte(位置 + i).ToString("X2")
        Next
        If 数字 = "FFFFFFFF" Then Return ""
        ' Example: bytes 44 61 25 00 give "44612500", shown as "446.12500".
        Return 数字.Substring(0, 3) & "." & 数字.Substring(3, 5)
    End Function

    ''' <summary>
    ''' 信道 channel 的亚音频(offset 0 解码, 2 编码): CTCSS 4 位 BCD 单位 0.1Hz;
    ''' DCS 高半字节 8 正码、C 反码, 后面 3 位八进制; FF FF 关, 即该列第 0 项。
    ''' </summary>
    Public Function CTCSS_DCS_Freq(ByVal channel As Integer, ByVal offset As Integer) As String
        ' Decode tone bytes sit at record offset 8 and encode tone bytes at offset 10.
        Dim 位置 As Integer = (channel + 1) * &H10 + 8 + offset
        Dim 高 As Byte = Channel_Data_Byte(位置)
        Dim 低 As Byte = Channel_Data_Byte(位置 + 1)
        Select Case 高 >> 4
            Case &HF
                If offset = 0 Then Return Column亚音频解码.Items(0)
                Return Column亚音频编码.Items(0)
            Case 8
                ' Example: 80 23 gives "D023N", and C0 23 gives "D023I".
                Return "D" & (高 And &HF).ToString("X") & 低.ToString("X2") & "N"
            Case &HC
                Return "D" & (高 And &HF).ToString("X") & 低.ToString("X2") & "I"
            Case Else
                ' The hex digits are read as decimal BCD. For example, 06 70 becomes 670, then 67,
                ' and is formatted as "67.0".
                Return String.Format("{0:###.0}", CInt(高.ToString("X2") & 低.ToString("X2")) / 10)
        End Select
    End Function

    ' 把十六进制文本(BCD 也是)两位一个字节写到 Channel_Data_Byte 的 位置 起
    Private Sub 写入字节(ByVal 位置 As Integer, ByVal 十六进制 As String)
        ' A trailing odd character is ignored, because only whole pairs are converted.
        For i As Integer = 0 To 十六进制.Length \ 2 - 1
            Channel_Data_Byte(位置 + i) = Convert.ToByte(十六进制.Substring(i * 2, 2), 16)
        Next
    End Sub

    ' 亚音频文本写成两个字节: D023N 为 80 23, D023I 为 C0 23, 67.0 为 06 70, 关为 FF FF
    Private Sub 写入亚音频(ByVal 位置 As Integer, ByVal 文本 As String)
        ' "D023N" keeps "023" and prefixes 8, giving 80 23. "67.0" times 10 is 670, giving "0670"
        ' and bytes 06 70.
        If 文本.StartsWith("D") Then
            写入字节(位置, If(文本.EndsWith("I"), "C", "8") & 文本.Substring(1, 3))
        ElseIf IsNumeric(文本) Then
            写入字节(位置, String.Format("{0:0000}", 文本 * 10))
        Else
            写入字节(位置, "FFFF")
        End If
    End Sub

    ''' <summary>
    ''' Timer1_Tick 解码的反过程: 把信道表和选项写进 Channel_Data_Byte, 其余字节保持读到的值。
    ''' 参考晶体和中频只在 F_Debugging 时写。
    ''' </summary>
    Public Sub Channel_Data_Write()
        Dim 位置 As Integer
        Dim 文本 As String

        For AA As Integer = 0 To CHANNELNUMBER - 1
            位置 = (AA + 1) * &H10
            ' A channel counts as empty only when both frequencies are blank. One blank side is
            ' written as FF FF FF FF on its own.
            If "" = DataGridView1.Item("Column接收频率", AA).Value And "" = DataGridView1.Item("Column发射频率", AA).Value Then
                ' 空信道整条写 FF
                For i As Integer = 0 To 15
                    Channel_Data_Byte(位置 + i) = &HFF
                Next
            Else
                ' Receive is at offset 0–3 and transmit at 4–7. "446.125" times 100000 gives
                ' "44612500", which is written as 44 61 25 00.
                For i As Integer = 0 To 1
                    文本 = DataGridView1.Item(If(i = 0, "Column接收频率", "Column发射频率"), AA).Value
                    If "" = 文本 Then
                        写入字节(位置 + i * 4, "FFFFFFFF")
                    Else
                        写入字节(位置 + i * 4, String.Format("{0:00000000}", 文本 * 100000))
                    End If
                Next
                写入亚音频(位置 + 8, DataGridView1.Item("Column亚音频解码", AA).Value)
                写入亚音频(位置 + 10, DataGridView1.Item("Column亚音频编码", AA).Value)

                ' 标志字节: bit0-1 繁忙禁发, bit2-3 功率, bit4 扫描, bit5 宽窄带, bit6-7 不动
                Channel_Data_Byte(位置 + &HC) = (Channel_Data_Byte(位置 + &HC) And (Bit6 Or Bit7)) _
                    Or Column繁忙禁发.Items.IndexOf(DataGridView1.Item("Column繁忙禁发", AA).Value) _
                    Or (Column发射功率.Items.IndexOf(DataGridView1.Item("Column发射功率", AA).Value) << 2) _
                    Or (Column扫描添加.Items.IndexOf(DataGridView1.Item("Column扫描添加", AA).Value) << 4) _
                    Or (Column宽窄带.Items.IndexOf(DataGridView1.Item("Column宽窄带", AA).Value) << 5)
            End If
        Next

        '其他
        Channel_Data_Byte(928) = (Channel_Data_Byte(928) And (Bit5 Or Bit6 Or Bit7)) Or ComboBox省电模式.SelectedIndex _
            Or (ComboBox脱网模式.SelectedIndex << 2) Or If(CheckBox报警并发PTTID.Checked, Bit4, 0)
        Channel_Data_Byte(929) = ComboBox可再键时间.SelectedIndex
        Channel_Data_Byte(930) = ComboBoxTOT预报警时间.SelectedIndex
        ' These indices are stored one higher than the combo index, so the first entry is written
        ' as 1.
        Channel_Data_Byte(931) = ComboBox双监控信道.SelectedIndex + 1
        Channel_Data_Byte(932) = ComboBox主信道.SelectedIndex + 1
        Channel_Data_Byte(933) = ComboBox扫描回复信道模式.SelectedIndex
        Channel_Data_Byte(934) = ComboBox扫描指定信道.SelectedIndex + 1
        ' This byte comes from the combo's text converted to a number, not from its index.
        Channel_Data_Byte(935) = ComboBox单独工作时间表.Text
        Channel_Data_Byte(936) = ComboBox指定信道报警.SelectedIndex
        Channel_Data_Byte(937) = ComboBox长按时间.SelectedIndex

        ' 紧急呼叫开关第 4 项表示 972 的 bit0 清零, 此时 960 的 bit6-7 不动
        Channel_Data_Byte(960) = If(CheckBox按键音.Checked, Bit0, 0) Or If(CheckBox省电.Checked, Bit1, 0) _
            Or If(CheckBox扫描.Checked, Bit2, 0) Or If(CheckBox拒绝紧急报警.Checked, 0, Bit3) _
            Or (ComboBox语音报号.SelectedIndex << 4) Or (Channel_Data_Byte(960) And (Bit6 Or Bit7))
        If ComboBox紧急呼叫开关.SelectedIndex = 4 Then
            Channel_Data_Byte(972) = Channel_Data_Byte(972) And Not Bit0
        Else
            ' The mask keeps bits 0–5 just computed and puts the switch index in bits 6–7, so only
            ' indices 0–3 are stored here.
            Channel_Data_Byte(960) = (Channel_Data_Byte(960) And &H3F) Or (ComboBox紧急呼叫开关.SelectedIndex << 6)
            Channel_Data_Byte(972) = Channel_Data_Byte(972) Or Bit0
        End If

        Channel_Data_Byte(961) = ComboBox静噪等级.SelectedIndex
        Channel_Data_Byte(962) = ComboBox监听.SelectedIndex
        Channel_Data_Byte(963) = ComboBox超时禁发.SelectedIndex
        Channel_Data_Byte(964) = ComboBox声控延时时间.SelectedIndex + 1
        ' Bit 7 of 965 keeps the value that was read. All other bits are rebuilt from the
        ' controls.
        Channel_Data_Byte(965) = (Channel_Data_Byte(965) And Bit7) Or ComboBox尾音消除.SelectedIndex _
            Or (ComboBoxPTTID.SelectedIndex << 2) Or If(CheckBox声控开关.Checked, Bit4, 0) _
            Or (ComboBox功率.SelectedIndex << 5) Or If(CheckBox侧音.Checked, Bit6, 0)
        Channel_Data_Byte(966) = ComboBox优先信道.SelectedIndex
        ' The long-press index goes in the low nibble and the short-press index in the high
        ' nibble.
        Channel_Data_Byte(967) = ComboBox侧键1长按.SelectedIndex Or (ComboBox侧键1短按.SelectedIndex << 4)
        Channel_Data_Byte(968) = ComboBox侧键2长按.SelectedIndex Or (ComboBox侧键2短按.SelectedIndex << 4)
        Channel_Data_Byte(969) = ComboBox首位码延时时间.SelectedIndex + 1
        Channel_Data_Byte(970) = ComboBox双音码静音时间.SelectedIndex
        Channel_Data_Byte(971) = ComboBox双音码延时时间.SelectedIndex

        ' PTT ID 码每字节一位: 0-9, A-D 为 10-13, * 为 14, # 为 15, 没有的位为 FF
        文本 = TextBoxPTTID码.Text.ToUpper
        ' Sixteen digit bytes are written to 976–991. Example: "12A#" becomes 1,2,10,15, and Mid
        ' returns "" past the end, so the rest become FF.
        For A As Integer = 0 To 15
            Select Case Mid(文本, A + 1, 1)
                Case "0" To "9"
                    Channel_Data_Byte(A + &H3D0) = Asc(Mid(文本, A + 1, 1)) - 48
                Case "A" To "D"
                    Channel_Data_Byte(A + &H3D0) = Asc(Mid(文本, A + 1, 1)) - 55
                Case "*"
                    Channel_Data_Byte(A + &H3D0) = 14
                Case "#"
                    Channel_Data_Byte(A + &H3D0) = 15
                Case Else
                    Channel_Data_Byte(A + &H3D0) = &HFF
            End Select
        Next

        ' The reference crystal is stored as plain hex, not BCD. For example, 12.8 becomes
        ' 1280000, written as 00 13 88 00. The IF value is stored as BCD, like the channel
        ' frequencies.
        If F_Debugging Then
            写入字节(992, CInt(TextBox参考晶体.Text * 100000).ToString("X8"))
            写入字节(996, String.Format("{0:00000000}", TextBox中频.Text * 100000))
        End If
    End Sub
#End Region

End Class
