''' <summary>
''' Holds shared state for the whole program: the language code and title used by message boxes,
''' serial-port buffers, counters and flags, the full channel data image, and fixed lookup tables.
''' </summary>
Module publicva

	''' <summary>
	''' The handlers compare this with "zh-CHT", "zh-CHS" and "en".
	''' </summary>
	Public Language As String = "en"  '语言种类
	Public Type As String = "Dalritro"  '对话框标题
	Public RSR232Time As Int32
	Public F_COM_OpenFailed As Boolean = False '串口打不开
	Public F_RSR232_End As Boolean = False
	Public F_None As Boolean = False

	Public Channel_Tabl As String = "Channel_Data"

	Public RSR232_BYTE As Byte = 8 '串口缓存点数
	Public RSR232_DELAY As Int32 = 200 '串口延迟时间
	Public RSR232State As Int32 = 0 '串口状态
	Public Rsr232Received_JS As Int32 = 1 '接收到字节的个数
	''' <summary>
	''' Indices 0 to 100, so each buffer holds 101 bytes.
	''' </summary>
	Public Rsr232ReceivedBuffer(100) As Byte '串口接收数据缓冲
	Public Rsr232SendBuffer(100) As Byte '串口发送数据缓冲
	Public RSR232Page As Byte = 0 '页
	Public RSR232Add As Byte = 0 '地址

	Public Time_Count As Int32

	''' <summary>
	''' Set from RSR232_BYTE when the module starts, so it begins at 8.
	''' </summary>
	Public RSR232ByteJS As Byte = RSR232_BYTE

	Public RSR232Com As Byte

	Public ChannelNo As Int32 = 0
	Public ProgressValue As Int32 = 0
	''' <summary>
	''' Indices 0 to 8200, so 8201 bytes.
	''' </summary>
	Public Channel_Data_Byte(8200) As Byte '全数据表


	Public TX_Alert_Time As Byte() = {3, 5, 10, 20, 30, 60, 120, 240, 255}
	''' <summary>
	''' Same values as TX_Alert_Time with an extra leading 0, so the same index points to different
	''' values in the two tables.
	''' </summary>
	Public RX_Alert_Time As Byte() = {0, 3, 5, 10, 20, 30, 60, 120, 240, 255}

	Public COM_Count As UInt32 = 0
	Public COM_SelectIndex As Integer = 0 ' -1 while the port list is empty

	Public F_Debugging As Boolean = False

	''' <summary>
	''' Thirteen channel frequencies in MHz, written with the same scale the grid uses.
	''' </summary>
	Public ChannelFreqTbl() As Double = New Double() {446.00625, 446.01875, 446.03125, 446.04375, 446.05625, 446.06875, 446.08125, _
												 446.09375, _
												 463.975, 464.125, 464.175, 464.325, 464.375}
	''' <summary>
	''' 38 CTCSS tones in Hz, in ascending order.
	''' </summary>
	Public CTCSSTBL() As Double = New Double() {67, 71.9, 74.4, 77, 79.7, 82.5, 85.4, 88.5, _
											 91.5, 94.8, 97.4, 100, 103.5, 107.2, 110.9, 114.8, _
											 118.8, 123, 127.3, 131.8, 136.5, 141.3, 146.2, 151.4, _
											 156.7, 162.2, 167.9, 173.8, 179.9, 186.2, 192.8, _
											 203.5, 210.7, 218.1, 225.7, 233.6, 241.8, 250.3}

End Module
