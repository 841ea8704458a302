' Runs the channel-table window: it sets up the grid and option controls at load, turns typed
' frequencies into the nearest 5 kHz or 6.25 kHz step, keeps each row's linked cells in step as
' they are edited, picks the serial port and draws the group-box frames. Input_Freq_Process
' reports whether a frequency is valid through the shared F_Freq flag, and
' DataGridView1_CellEndEdit reads that flag to decide whether to fill in a row or clear it. The
' row-editing methods all act on the grid's current cell rather than on event arguments. Channel
' presets come from publicva.ChannelFreqTbl and tones from publicva.CTCSSTBL.
Partial Public Class Form1
    Inherits Form


    ''' <summary>
    ''' 窗体卸载动画
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '窗体进入缩小动画...
        Dim FormSize = Size
        '缩的次数：
        Dim a As Double = 1.0
        ' Five frames (a = 1, 0.75, 0.5, 0.25, 0) shrink the visible region to a centred
        ' horizontal band of height a × Height; DoEvents and Refresh make each frame show while
        ' the close is still in progress.
        Do
            Application.DoEvents()
            Region = New Region(New Rectangle(New Point(0, FormSize.Height * (1 - a) / 2), New Size(FormSize.Width, FormSize.Height * a)))
            Refresh()
            a -= 0.25
        Loop Until a < 0

        ' About 29 frames (a falls by 0.035 from 1 to 0.02) narrow the band to a centred width of
        ' a × Width, while its height grows from 0 to at most half a percent of the form height.
        a = 1.0
        Do
            Application.DoEvents()
            Region = New Region(New Rectangle(New Point(FormSize.Width * (1 - a) / 2, FormSize.Height / 2 - FormSize.Height * (1 - a) * 0.01 / 2 / 2), New Size(FormSize.Width * a, FormSize.Height * (1 - a) * 0.01 / 2)))
            Refresh()
            a -= 0.035
        Loop Until a < 0

        ' Ends on a centred square 2% of the form's width and height, and the close then goes
        ' ahead.
        Region = New Region(New Rectangle(New Point(FormSize.Width / 2 - FormSize.Width * 0.02 / 2, FormSize.Height / 2 - FormSize.Height * 0.02 / 2), New Size(FormSize.Width * 0.02, FormSize.Height * 0.02)))
        Refresh()
        '动画完毕...
        e.Cancel = False
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid gets one row per channel, and every row-editing method below indexes rows in
        ' this range.
        Me.DataGridView1.RowCount = CHANNELNUMBER

        If publicva.Language = "zh-CHS" Then
            Me.DataGridView1.TopLeftHeaderCell.Value = "信道"
        ElseIf publicva.Language = "en" Then
            Me.DataGridView1.TopLeftHeaderCell.Value = "CH"
        ElseIf publicva.Language = "zh-CHT" Then
            Me.DataGridView1.TopLeftHeaderCell.Value = "信道"
        End If

        '设定进度条
        读频提示框.ProgressBar读频.Maximum = 1024
        写频提示框.ProgressBar写频.Maximum = 1024

        '设置下拉列表默认索引
        ComboBox机型.SelectedIndex = 0
        ' The handler is called directly so the model-dependent setup runs whether or not setting
        ' the index raised the event.
        ComboBox机型_SelectedIndexChanged(sender, e)

        ' Puts every radio-wide option control at its default before any saved settings are read.
        Type_Option_Reset()

        ''检测可用COM
        GetSerialPortNames()
        ''设置默认COM索引
        If COMToolStripMenuItem.ComboBox.Items.Count > 0 Then COMToolStripMenuItem.ComboBox.SelectedIndex = 0
        '写入状态栏文本
        publicva.COM_Count = 0
        '读取列表索引
        publicva.COM_SelectIndex = COMToolStripMenuItem.ComboBox.SelectedIndex
        ''写入已连接的接口名
        If COMToolStripMenuItem.ComboBox.Items.Count > 0 Then SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text
        ''写入已连接的接口名到状态栏
        ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text

        '读取表配置
        WriteLine_Text("信道表")


        ' The UI culture is set to English before Language_rs and the table read, so any
        ' culture-based resources loaded there come from the "en" culture.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
        Language_rs()
        ReadLine_Text("信道表")


    End Sub




#Region "信道表"


    '按下回车后修整数据
    Public Sub Input_Freq_Process(Rx_or_Tx_freq As String)
        ' Reads the named frequency cell of the current row, snaps it to the nearest 5 kHz or 6.25
        ' kHz step, and writes it back as text. On any failure it blanks the cell and sets F_Freq
        ' to False.
        Dim rowNumber, RXorTX_Int As Integer
        Dim freq As String
        Dim mod_5K As Integer
        Dim mod_625K As Integer
        Dim RX_or_TX As Double
        Dim RX_or_TX_int As Integer

        rowNumber = DataGridView1.CurrentCell.RowIndex

        ' An empty or non-numeric cell fails this conversion to Double and ends up in the Catch
        ' branch.
        Try
            RX_or_TX = DataGridView1(Rx_or_Tx_freq, rowNumber).Value
        Catch ex As Exception
            If Language = "en" Then
                MsgBox("In the receiving frequency and transmitting frequency enter multiple 5K and 6.25K, and between the maximum and minimum", vbExclamation, publicva.Type)
            ElseIf Language = "zh-CHS" Then
                MsgBox("请在接收频率和发射频率框中输入5K和6.25K的倍数,并在最大值和最小值之间", vbExclamation, publicva.Type)
            ElseIf Language = "zh-CHT" Then
                MsgBox("請在接收頻率和發射頻率框中輸入5K和6.25K的倍數,並在最大值和最小值之間", vbExclamation, publicva.Type)
            End If
            F_Freq = False
            DataGridView1(Rx_or_Tx_freq, rowNumber).Value = ""
            Exit Sub
        End Try


        '将小数点去掉
        freq = String.Format("{0:000.00000}", RX_or_TX)
        ' The point is removed to give an integer: 438.503 formats as "438.50300", which becomes
        ' 43850300. One unit is therefore 10 Hz, so 500 units are 5 kHz and 625 units are 6.25
        ' kHz.
        RXorTX_Int = freq.Substring(0, 3) + freq.Substring(4, 5)

        ' F_Freq is set here but is cleared again below if the value falls outside MinFreq to
        ' MaxFreq.
        F_Freq = True

        '取余数
        mod_5K = RXorTX_Int Mod 500
        mod_625K = RXorTX_Int Mod 625
        ' MinFreq and MaxFreq are compared in the same 10 Hz units as the converted integer.
        If MaxFreq >= RXorTX_Int And RXorTX_Int >= MinFreq Then
            '取625.00000的倍数并向上取约
            RX_or_TX_int = RXorTX_Int / 625
            If mod_625K > 1250 Then
                RX_or_TX_int = RX_or_TX_int + 1
            End If
            Dim ceiling625K As Integer = RX_or_TX_int * 625
            '取500.00000的倍数并向上取约
            RX_or_TX_int = RXorTX_Int / 500
            If mod_5K > 1000 Then
                RX_or_TX_int = RX_or_TX_int + 1
            End If
            Dim ceiling5K As Integer = RX_or_TX_int * 500
            '取离整625.00000和500.00000的 最近值
            If Math.Abs(ceiling625K - RXorTX_Int) > Math.Abs(ceiling5K - RXorTX_Int) Then
                ' The 5 kHz step wins only when it is strictly closer. In the example above, 200
                ' is less than 300, so the result is 43850500; on a tie the 6.25 kHz step is kept.
                RXorTX_Int = ceiling5K
            Else
                RXorTX_Int = ceiling625K
            End If

            ' The point goes back after the third digit, so 43850500 is written as "438.50500".
            ' This relies on the value having eight digits.
            DataGridView1(Rx_or_Tx_freq, rowNumber).Value = RXorTX_Int.ToString().Substring(0, 3) & "." & RXorTX_Int.ToString().Substring(3, 5)
        Else
            If Language = "en" Then
                MsgBox("In the receiving frequency and transmitting frequency enter multiple 5K and 6.25K, and between the maximum and minimum", vbExclamation, publicva.Type)
            ElseIf Language = "zh-CHS" Then
                MsgBox("请在接收频率和发射频率框中输入5K和6.25K的倍数,并在最大值和最小值之间", vbExclamation, publicva.Type)
            ElseIf Language = "zh-CHT" Then
                MsgBox("請在接收頻率和發射頻率框中輸入5K和6.25K的倍數,並在最大值和最小值之間", vbExclamation, publicva.Type)
            End If
            F_Freq = False
            DataGridView1(Rx_or_Tx_freq, rowNumber).Value = ""
        End If
    End Sub
    '按下S.ST时置默认
    Public Sub Type_Option_Reset()
        '设置下拉列表默认索引
        Me.ComboBox超时禁发.SelectedIndex = 3
        ' Each index is a position in that control's item list. The same defaults are applied at
        ' load and whenever the options are reset.
        Me.ComboBox可再键时间.SelectedIndex = 0
        Me.ComboBoxTOT预报警时间.SelectedIndex = 5
        Me.ComboBox功率.SelectedIndex = 0
        Me.ComboBox尾音消除.SelectedIndex = 1
        Me.ComboBox语音报号.SelectedIndex = 1
        Me.ComboBox静噪等级.SelectedIndex = 5

        Me.CheckBox声控开关.Checked = False
        Me.ComboBox声控增益.SelectedIndex = 4
        Me.ComboBox声控延时时间.SelectedIndex = 2
        Me.ComboBox省电模式.SelectedIndex = 0
        Me.ComboBox脱网模式.SelectedIndex = 0
        Me.ComboBox紧急呼叫开关.SelectedIndex = 4
        Me.ComboBox指定信道报警.SelectedIndex = 0
        Me.ComboBox单独工作时间表.SelectedIndex = 0
        Me.CheckBox按键音.Checked = True
        Me.CheckBox省电.Checked = True
        Me.CheckBox拒绝紧急报警.Checked = False
        Me.CheckBox报警并发PTTID.Checked = False
        Me.ComboBox侧键1短按.SelectedIndex = 1
        Me.ComboBox侧键1长按.SelectedIndex = 1
        Me.ComboBox侧键2短按.SelectedIndex = 2
        Me.ComboBox侧键2长按.SelectedIndex = 2
        Me.ComboBox长按时间.SelectedIndex = 4
        Me.ComboBox首位码延时时间.SelectedIndex = 3
        Me.ComboBox双音码静音时间.SelectedIndex = 7
        Me.ComboBox双音码延时时间.SelectedIndex = 7
        Me.ComboBoxPTTID.SelectedIndex = 0
        Me.CheckBox侧音.Checked = True
        Me.TextBoxPTTID码.Text = ""
        Me.ComboBox扫描回复信道模式.SelectedIndex = 2
        Me.ComboBox扫描指定信道.SelectedIndex = 0
        Me.ComboBox主信道.SelectedIndex = 0
        Me.ComboBox双监控信道.SelectedIndex = 0
        Me.ComboBox优先信道.SelectedIndex = 0

        Me.CheckBox扫描.Checked = False
        Me.ComboBox监听.SelectedIndex = 3
    End Sub
    '删除信道置默认
    Public Sub Channel_Reset()
        ' Gives the current row its defaults and makes the transmit frequency equal to the receive
        ' frequency. The first item of the 亚音频编码 list is also used for the 信令 cell.
        Dim rowNumber As Integer
        rowNumber = DataGridView1.CurrentCell.RowIndex
        DataGridView1("Column发射频率", rowNumber).Value = DataGridView1("Column接收频率", rowNumber).Value
        DataGridView1("Column亚音频解码", rowNumber).Value = Column亚音频解码.Items(0)
        DataGridView1("Column亚音频编码", rowNumber).Value = Column亚音频编码.Items(0)
        DataGridView1("Column发射功率", rowNumber).Value = Column发射功率.Items(0)
        DataGridView1("Column宽窄带", rowNumber).Value = Column宽窄带.Items(1)
        DataGridView1("Column扫描添加", rowNumber).Value = Column扫描添加.Items(1)
        DataGridView1("Column繁忙禁发", rowNumber).Value = Column繁忙禁发.Items(0)
        DataGridView1("Column信令", rowNumber).Value = Column亚音频编码.Items(0)
    End Sub
    '删除信道
    Public Sub Channel_CLR()
        ' Clears the row that holds the current cell.
        Dim rowNumber As Integer
        rowNumber = DataGridView1.CurrentCell.RowIndex
        Channel_Nop(rowNumber)
    End Sub
    ''' <summary>
    ''' Blanks every cell of row Ch_No, including the 信道 preset cell.
    ''' </summary>
    Public Sub Channel_Nop(Ch_No As Integer)
        DataGridView1("Column接收频率", Ch_No).Value = ""
        DataGridView1("Column发射频率", Ch_No).Value = ""
        DataGridView1("Column亚音频解码", Ch_No).Value = ""
        DataGridView1("Column亚音频编码", Ch_No).Value = ""
        DataGridView1("Column发射功率", Ch_No).Value = ""
        DataGridView1("Column宽窄带", Ch_No).Value = ""
        DataGridView1("Column扫描添加", Ch_No).Value = ""
        DataGridView1("Column繁忙禁发", Ch_No).Value = ""
        DataGridView1("Column信令", Ch_No).Value = ""
        DataGridView1("Column信道", Ch_No).Value = ""
    End Sub
    '在数据表时间
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' Keeps the linked cells of the edited row consistent. Which rule applies depends on the
        ' index of the column that was just edited.
        Dim rowNumber As Integer
        Dim columnNumber As Integer
        Dim i As Integer
        Dim itemIndex As Integer
        Dim F_CLR As Boolean

        rowNumber = DataGridView1.CurrentCell.RowIndex
        columnNumber = DataGridView1.CurrentCell.ColumnIndex

        F_CLR = False

        If F_CLR = True Then
            Channel_CLR()
            Exit Sub
        End If

        ' The column indexes used here are 0 for receive, 1 for transmit, 2 for a tone, 4 for the
        ' channel preset and 5 for signalling.
        Select Case columnNumber
            Case 0
                Input_Freq_Process("Column接收频率")
                ' A valid receive frequency on a row with no transmit frequency fills the row with
                ' defaults. An invalid one clears the whole row, whether or not a transmit
                ' frequency is already set.
                If "" = DataGridView1("Column发射频率", rowNumber).Value.ToString Then
                    If F_Freq = True Then
                        Channel_Reset()
                    Else
                        Channel_CLR()
                    End If
                Else
                    If Not F_Freq Then
                        Channel_CLR()
                    End If
                End If

                ' The 13 preset frequencies are checked in order, and the first match selects 信道
                ' item i + 1. Item 0 of that list stands for "no preset" and is used when nothing
                ' matches.
                If F_Freq = True Then
                    For i = 0 To 12
                        If DataGridView1("Column接收频率", rowNumber).Value = publicva.ChannelFreqTbl(i) Then
                            DataGridView1("Column信道", rowNumber).Value = Column信道.Items(i + 1)
                            Exit Sub
                        End If
                    Next
                    DataGridView1("Column信道", rowNumber).Value = Column信道.Items(0)
                Else
                    DataGridView1("Column信道", rowNumber).Value = Column信道.Items(0)
                End If
            ' The transmit frequency is only snapped; if it is invalid, just that cell is blanked
            ' and the rest of the row is kept.
            Case 1
                Input_Freq_Process("Column发射频率")
            ' If the 亚音频编码 cell is at its first item, it takes over the 亚音频解码 value. The 信令 cell
            ' is then derived from the 亚音频解码 value.
            Case 2
                If Column亚音频编码.Items(0) = DataGridView1("Column亚音频编码", rowNumber).Value Then
                    DataGridView1("Column亚音频编码", rowNumber).Value = DataGridView1("Column亚音频解码", rowNumber).Value
                End If
                If Column亚音频解码.Items(0) <> DataGridView1("Column亚音频解码", rowNumber).Value Then

                    ' The 38 entries of CTCSSTBL are formatted with one decimal, so 67 becomes
                    ' "67.0". A match at entry i selects 信令 item i + 1.
                    For i = 0 To 37
                        If DataGridView1("Column亚音频解码", rowNumber).Value = String.Format("{0:###.0}", publicva.CTCSSTBL(i)) Then
                            DataGridView1("Column信令", rowNumber).Value = Column信令.Items(i + 1)
                            Exit Sub
                        End If
                    Next
                End If
                ' Reached when there is no CTCSS match or the 亚音频解码 cell is at its first item; the
                ' 信令 cell then takes that value as it is.
                DataGridView1("Column信令", rowNumber).Value = DataGridView1("Column亚音频解码", rowNumber).Value
            ' If the preset cannot be looked up, itemIndex falls back to 0, which blanks the row.
            Case 4
                Try
                    itemIndex = Column信道.Items.IndexOf(DataGridView1("Column信道", rowNumber).Value)

                Catch ex As Exception
                    itemIndex = 0
                End Try

                If itemIndex = 0 Then
                    Channel_Nop(rowNumber)
                ElseIf "" = DataGridView1("Column发射频率", rowNumber).Value.ToString Then

                    ' On a row with no transmit frequency, the preset's frequency is written and
                    ' Channel_Reset copies it to transmit and sets the defaults.
                    DataGridView1("Column接收频率", rowNumber).Value = String.Format("{0:000.00000}", publicva.ChannelFreqTbl(itemIndex - 1))
                    Channel_Reset()
                Else
                    ' On a row that already has settings, only both frequencies are replaced and
                    ' every other cell is kept.
                    DataGridView1("Column接收频率", rowNumber).Value = String.Format("{0:000.00000}", publicva.ChannelFreqTbl(itemIndex - 1))

                    DataGridView1("Column发射频率", rowNumber).Value = String.Format("{0:000.00000}", publicva.ChannelFreqTbl(itemIndex - 1))

                End If
            ' This is the reverse of column 2: 信令 items 1 to 38 map to CTCSSTBL entries 0 to 37
            ' and are written to both tone cells. Item 0 and later items are copied to both tone
            ' cells unchanged.
            Case 5
                itemIndex = Column信令.Items.IndexOf(DataGridView1("Column信令", rowNumber).Value)
                If itemIndex = 0 Then
                    DataGridView1("Column亚音频编码", rowNumber).Value = DataGridView1("Column信令", rowNumber).Value
                    DataGridView1("Column亚音频解码", rowNumber).Value = DataGridView1("Column信令", rowNumber).Value
                ElseIf itemIndex < 39 Then
                    DataGridView1("Column亚音频编码", rowNumber).Value = String.Format("{0:###.0}", publicva.CTCSSTBL(itemIndex - 1))
                    DataGridView1("Column亚音频解码", rowNumber).Value = String.Format("{0:###.0}", publicva.CTCSSTBL(itemIndex - 1))
                Else
                    DataGridView1("Column亚音频编码", rowNumber).Value = DataGridView1("Column信令", rowNumber).Value
                    DataGridView1("Column亚音频解码", rowNumber).Value = DataGridView1("Column信令", rowNumber).Value
                End If

        End Select
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim rowNumber As Integer
        ' Clicking anywhere on a row with no receive frequency moves editing to column 4, the
        ' preset list, so an empty row starts from a preset.
        rowNumber = DataGridView1.CurrentCell.RowIndex
        If "" = DataGridView1("Column接收频率", rowNumber).Value.ToString Then
            DataGridView1.CurrentCell = DataGridView1.Rows(rowNumber).Cells(4)
            DataGridView1.BeginEdit(True)
        End If
    End Sub

    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' Only the two frequency columns are given the key filter when their editing text box
        ' appears.
        If (DataGridView1.CurrentCell.ColumnIndex < 2) Then
            Dim tb As DataGridViewTextBoxEditingControl = DirectCast(e.Control, DataGridViewTextBoxEditingControl)
            ' The grid reuses its editing control, so the handler is removed before it is added again.
            RemoveHandler tb.KeyPress, AddressOf Cells_KeyPress
            AddHandler tb.KeyPress, AddressOf Cells_KeyPress
        End If
    End Sub
    Private Sub Cells_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' The handler stays on the grid's shared text editing control once attached, so it can
        ' also run while another text column is being edited; column 8 gets its own rule here.
        If DataGridView1.CurrentCell.ColumnIndex = 8 Then
            ' Column 8 accepts digits, Backspace, '.', '+', '-', '/', '?', '*' and letters, but
            ' lowercase letters are rejected, so only capitals get through.
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar.ToString = "." Or Char.IsLetter(e.KeyChar) Or e.KeyChar.ToString = "+" Or e.KeyChar.ToString = "-" Or e.KeyChar.ToString = "/" Or e.KeyChar.ToString = "?" Or e.KeyChar.ToString = "*" Then
                If Char.IsLower(e.KeyChar) Then
                    e.Handled = True
                Else
                    e.Handled = False
                End If
            Else
                e.Handled = True
            End If
        Else
            ' In the other columns only digits, Backspace and '.' get through, which is all a
            ' decimal frequency needs.
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar.ToString = "." Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

#End Region

#Region "串口操作相关"
    ''' <summary>
    ''' 检测可用COM并添加到列表
    ''' </summary>
    Public Sub GetSerialPortNames()
        ' Get a list of serial port names.
        Dim prot As String
        ' Names are added to the existing items without clearing them, so a caller that rescans
        ' must clear the list first.
        For Each prot In My.Computer.Ports.SerialPortNames
            COMToolStripMenuItem.ComboBox.Items.Add(prot)
        Next
    End Sub


    ''' <summary>
    ''' The port list is rescanned on every click and whenever the list is opened. The chosen port
    ''' stays chosen, at its new index, while it is still listed; otherwise the first port, if any,
    ''' is chosen.
    ''' </summary>
    Private Sub COMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COMToolStripMenuItem.Click, COMToolStripMenuItem.DropDown
        Dim Index As Integer
        ' The current choice is read before the list is cleared, so it can be found again in the
        ' rebuilt list.
        Dim PortName As String = COMToolStripMenuItem.ComboBox.Text
        COMToolStripMenuItem.ComboBox.Items.Clear()
        GetSerialPortNames()
        Index = COMToolStripMenuItem.ComboBox.FindStringExact(PortName)

        ' FindStringExact returns -1 when the old name is no longer listed; with no ports at all
        ' the selection stays unset.
        If -1 = Index Then
            If COMToolStripMenuItem.ComboBox.Items.Count > 0 Then COMToolStripMenuItem.ComboBox.SelectedIndex = 0
        Else
            COMToolStripMenuItem.ComboBox.SelectedIndex = Index
        End If
        ' This stores only the index. SerialPort1.PortName is set when the mouse leaves the menu
        ' item.
        publicva.COM_SelectIndex = COMToolStripMenuItem.ComboBox.SelectedIndex
    End Sub

#End Region

    ''' <summary>
    ''' 同步连接的COM
    ''' </summary>
    Private Sub COMToolStripMenuItem_MouseLeave(sender As Object, e As EventArgs) Handles COMToolStripMenuItem.MouseLeave
        ' The status bar is updated even when no port is listed.
        ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text
        ' SerialPort throws if PortName is changed while the port is open, or set to an empty name
        ' (no port listed).
        If "" <> COMToolStripMenuItem.ComboBox.Text Then SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text
    End Sub

#Region "分组框架绘制"
    Private Sub GroupBox_Paint(sender As Object, e As PaintEventArgs) Handles GroupBox1.Paint, GroupBox2.Paint, GroupBoxDTMF.Paint, GroupBox侧键.Paint, GroupBox侧键1.Paint, GroupBox侧键2.Paint
        ' The cast assumes every control in the Handles list is a GroupBox.
        Dim box As GroupBox = sender
        ' The box's own frame and title are cleared first, so the title is not drawn twice.
        e.Graphics.Clear(box.BackColor)
        e.Graphics.DrawString(box.Text, box.Font, Brushes.Black, 6, 0)            '写GroupBox标题的文字.
        e.Graphics.DrawLine(Pens.Black, 1, 7, 8, 7)                                            '从开始写标题的左边划一条线到标题起始处.
        ' The gap in the top line is as wide as the measured title. For example, a title 40 pixels
        ' wide makes the line start at x = 48.
        e.Graphics.DrawLine(Pens.Black, e.Graphics.MeasureString(box.Text, box.Font).Width + 8, 7, box.Width - 2, 7)    '从标题的末尾处划一条线到GroupBox的右边.
        e.Graphics.DrawLine(Pens.Black, 1, 7, 1, box.Height - 2)              '从开始写标题左边下落到GroupBox底边的左端.
        e.Graphics.DrawLine(Pens.Black, 1, box.Height - 2, box.Width - 2, box.Height - 2)   '从左下角画到右下角.
        e.Graphics.DrawLine(Pens.Black, box.Width - 2, 7, box.Width - 2, box.Height - 2)   '从右上角7的高度画到右下角GroupBox高度-2的地方.
    End Sub
#End Region

End Class
