Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.文件FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新建NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打开OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.退出XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.编辑PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.读频RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.写频WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.通信端口CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.COMToolStripMenuItem = New System.Windows.Forms.ToolStripComboBox
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.帮助HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.关于TCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel繁 = New System.Windows.Forms.ToolStripLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel端口 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel频率范围 = New System.Windows.Forms.ToolStripStatusLabel
        Me.TabControl嵌入信息 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label扫描回复信道模式 = New System.Windows.Forms.Label
        Me.ComboBox扫描回复信道模式 = New System.Windows.Forms.ComboBox
        Me.Label扫描指定信道 = New System.Windows.Forms.Label
        Me.ComboBox扫描指定信道 = New System.Windows.Forms.ComboBox
        Me.Label主信道 = New System.Windows.Forms.Label
        Me.ComboBox主信道 = New System.Windows.Forms.ComboBox
        Me.Label双监控信道 = New System.Windows.Forms.Label
        Me.ComboBox双监控信道 = New System.Windows.Forms.ComboBox
        Me.Label优先信道 = New System.Windows.Forms.Label
        Me.ComboBox优先信道 = New System.Windows.Forms.ComboBox
        Me.CheckBox扫描 = New System.Windows.Forms.CheckBox
        Me.GroupBoxDTMF = New System.Windows.Forms.GroupBox
        Me.LabelPTTID = New System.Windows.Forms.Label
        Me.ComboBoxPTTID = New System.Windows.Forms.ComboBox
        Me.LabelPTTID码 = New System.Windows.Forms.Label
        Me.TextBoxPTTID码 = New System.Windows.Forms.TextBox
        Me.Label首位码延时时间 = New System.Windows.Forms.Label
        Me.ComboBox首位码延时时间 = New System.Windows.Forms.ComboBox
        Me.Label双音码延时时间 = New System.Windows.Forms.Label
        Me.ComboBox双音码延时时间 = New System.Windows.Forms.ComboBox
        Me.Label双音码静音时间 = New System.Windows.Forms.Label
        Me.ComboBox双音码静音时间 = New System.Windows.Forms.ComboBox
        Me.CheckBox侧音 = New System.Windows.Forms.CheckBox
        Me.GroupBox侧键 = New System.Windows.Forms.GroupBox
        Me.GroupBox侧键1 = New System.Windows.Forms.GroupBox
        Me.Label侧键1短按 = New System.Windows.Forms.Label
        Me.ComboBox侧键1短按 = New System.Windows.Forms.ComboBox
        Me.Label侧键1长按 = New System.Windows.Forms.Label
        Me.ComboBox侧键1长按 = New System.Windows.Forms.ComboBox
        Me.GroupBox侧键2 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox侧键2短按 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox侧键2长按 = New System.Windows.Forms.ComboBox
        Me.Label长按时间 = New System.Windows.Forms.Label
        Me.ComboBox长按时间 = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1机型 = New System.Windows.Forms.Label
        Me.ComboBox机型 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox静噪等级 = New System.Windows.Forms.ComboBox
        Me.Label监听 = New System.Windows.Forms.Label
        Me.ComboBox监听 = New System.Windows.Forms.ComboBox
        Me.Label功率 = New System.Windows.Forms.Label
        Me.ComboBox功率 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox超时禁发 = New System.Windows.Forms.ComboBox
        Me.LabelTOT预报警时间 = New System.Windows.Forms.Label
        Me.ComboBoxTOT预报警时间 = New System.Windows.Forms.ComboBox
        Me.Label可再键时间 = New System.Windows.Forms.Label
        Me.ComboBox可再键时间 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox声控增益 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox声控延时时间 = New System.Windows.Forms.ComboBox
        Me.Label语音报号 = New System.Windows.Forms.Label
        Me.ComboBox语音报号 = New System.Windows.Forms.ComboBox
        Me.Label尾音消除 = New System.Windows.Forms.Label
        Me.ComboBox尾音消除 = New System.Windows.Forms.ComboBox
        Me.Label省电模式 = New System.Windows.Forms.Label
        Me.ComboBox省电模式 = New System.Windows.Forms.ComboBox
        Me.Label脱网模式 = New System.Windows.Forms.Label
        Me.ComboBox脱网模式 = New System.Windows.Forms.ComboBox
        Me.Label紧急呼叫开关 = New System.Windows.Forms.Label
        Me.ComboBox紧急呼叫开关 = New System.Windows.Forms.ComboBox
        Me.Label指定信道报警 = New System.Windows.Forms.Label
        Me.ComboBox指定信道报警 = New System.Windows.Forms.ComboBox
        Me.Label单独工作时间表 = New System.Windows.Forms.Label
        Me.ComboBox单独工作时间表 = New System.Windows.Forms.ComboBox
        Me.Label电子串号 = New System.Windows.Forms.Label
        Me.TextBox电子串号 = New System.Windows.Forms.TextBox
        Me.CheckBox按键音 = New System.Windows.Forms.CheckBox
        Me.CheckBox省电 = New System.Windows.Forms.CheckBox
        Me.CheckBox声控开关 = New System.Windows.Forms.CheckBox
        Me.CheckBox拒绝紧急报警 = New System.Windows.Forms.CheckBox
        Me.CheckBox报警并发PTTID = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label密码 = New System.Windows.Forms.Label
        Me.TextBox密码 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox参数 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox参考晶体 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox中频 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox350电调电压 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox370电调电压 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox390电调电压 = New System.Windows.Forms.TextBox
        Me.Button参数读频 = New System.Windows.Forms.Button
        Me.Button参数写频 = New System.Windows.Forms.Button
        Me.Column接收频率 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column发射频率 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column亚音频解码 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column亚音频编码 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column信道 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column信令 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column宽窄带 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column繁忙禁发 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column扫描添加 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column发射功率 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl嵌入信息.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBoxDTMF.SuspendLayout()
        Me.GroupBox侧键.SuspendLayout()
        Me.GroupBox侧键1.SuspendLayout()
        Me.GroupBox侧键2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox参数.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件FToolStripMenuItem, Me.编辑PToolStripMenuItem, Me.帮助HToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        '文件FToolStripMenuItem
        '
        Me.文件FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建NToolStripMenuItem, Me.打开OToolStripMenuItem, Me.保存SToolStripMenuItem, Me.ToolStripSeparator1, Me.退出XToolStripMenuItem})
        resources.ApplyResources(Me.文件FToolStripMenuItem, "文件FToolStripMenuItem")
        Me.文件FToolStripMenuItem.Name = "文件FToolStripMenuItem"
        '
        '新建NToolStripMenuItem
        '
        resources.ApplyResources(Me.新建NToolStripMenuItem, "新建NToolStripMenuItem")
        Me.新建NToolStripMenuItem.Name = "新建NToolStripMenuItem"
        '
        '打开OToolStripMenuItem
        '
        resources.ApplyResources(Me.打开OToolStripMenuItem, "打开OToolStripMenuItem")
        Me.打开OToolStripMenuItem.Name = "打开OToolStripMenuItem"
        '
        '保存SToolStripMenuItem
        '
        resources.ApplyResources(Me.保存SToolStripMenuItem, "保存SToolStripMenuItem")
        Me.保存SToolStripMenuItem.Name = "保存SToolStripMenuItem"
        '
        'ToolStripSeparator1
        '
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        '退出XToolStripMenuItem
        '
        resources.ApplyResources(Me.退出XToolStripMenuItem, "退出XToolStripMenuItem")
        Me.退出XToolStripMenuItem.Name = "退出XToolStripMenuItem"
        '
        '编辑PToolStripMenuItem
        '
        Me.编辑PToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.读频RToolStripMenuItem, Me.写频WToolStripMenuItem, Me.通信端口CToolStripMenuItem, Me.ResetToolStripMenuItem})
        resources.ApplyResources(Me.编辑PToolStripMenuItem, "编辑PToolStripMenuItem")
        Me.编辑PToolStripMenuItem.Name = "编辑PToolStripMenuItem"
        '
        '读频RToolStripMenuItem
        '
        resources.ApplyResources(Me.读频RToolStripMenuItem, "读频RToolStripMenuItem")
        Me.读频RToolStripMenuItem.Name = "读频RToolStripMenuItem"
        '
        '写频WToolStripMenuItem
        '
        resources.ApplyResources(Me.写频WToolStripMenuItem, "写频WToolStripMenuItem")
        Me.写频WToolStripMenuItem.Name = "写频WToolStripMenuItem"
        '
        '通信端口CToolStripMenuItem
        '
        Me.通信端口CToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COMToolStripMenuItem})
        resources.ApplyResources(Me.通信端口CToolStripMenuItem, "通信端口CToolStripMenuItem")
        Me.通信端口CToolStripMenuItem.Name = "通信端口CToolStripMenuItem"
        '
        'COMToolStripMenuItem
        '
        resources.ApplyResources(Me.COMToolStripMenuItem, "COMToolStripMenuItem")
        Me.COMToolStripMenuItem.Name = "COMToolStripMenuItem"
        '
        'ResetToolStripMenuItem
        '
        resources.ApplyResources(Me.ResetToolStripMenuItem, "ResetToolStripMenuItem")
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        '
        '帮助HToolStripMenuItem
        '
        Me.帮助HToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关于TCToolStripMenuItem})
        resources.ApplyResources(Me.帮助HToolStripMenuItem, "帮助HToolStripMenuItem")
        Me.帮助HToolStripMenuItem.Name = "帮助HToolStripMenuItem"
        '
        '关于TCToolStripMenuItem
        '
        resources.ApplyResources(Me.关于TCToolStripMenuItem, "关于TCToolStripMenuItem")
        Me.关于TCToolStripMenuItem.Name = "关于TCToolStripMenuItem"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.ToolStripLabel1, Me.ToolStripSeparator4, Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.ToolStripLabel繁})
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = Global.TH_1.My.Resources.Resources._1
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = Global.TH_1.My.Resources.Resources._323
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = Global.TH_1.My.Resources.Resources.download_manager
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripSeparator2
        '
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = Global.TH_1.My.Resources.Resources.download_manager2
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = Global.TH_1.My.Resources.Resources.download_manager1
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripSeparator3
        '
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Image = Global.TH_1.My.Resources.Resources.china_flag
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        '
        'ToolStripSeparator4
        '
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Image = Global.TH_1.My.Resources.Resources.united_kingdom_great_britain
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        '
        'ToolStripSeparator5
        '
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'ToolStripLabel繁
        '
        Me.ToolStripLabel繁.Image = Global.TH_1.My.Resources.Resources.china_flag
        resources.ApplyResources(Me.ToolStripLabel繁, "ToolStripLabel繁")
        Me.ToolStripLabel繁.Name = "ToolStripLabel繁"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel端口, Me.ToolStripStatusLabel频率范围})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabel端口
        '
        resources.ApplyResources(Me.ToolStripStatusLabel端口, "ToolStripStatusLabel端口")
        Me.ToolStripStatusLabel端口.Name = "ToolStripStatusLabel端口"
        '
        'ToolStripStatusLabel频率范围
        '
        resources.ApplyResources(Me.ToolStripStatusLabel频率范围, "ToolStripStatusLabel频率范围")
        Me.ToolStripStatusLabel频率范围.Name = "ToolStripStatusLabel频率范围"
        '
        'TabControl嵌入信息
        '
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage1)
        resources.ApplyResources(Me.TabControl嵌入信息, "TabControl嵌入信息")
        Me.TabControl嵌入信息.Name = "TabControl嵌入信息"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column接收频率, Me.Column发射频率, Me.Column亚音频解码, Me.Column亚音频编码, Me.Column信道, Me.Column信令, Me.Column宽窄带, Me.Column繁忙禁发, Me.Column扫描添加, Me.Column发射功率})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label扫描回复信道模式)
        Me.GroupBox2.Controls.Add(Me.ComboBox扫描回复信道模式)
        Me.GroupBox2.Controls.Add(Me.Label扫描指定信道)
        Me.GroupBox2.Controls.Add(Me.ComboBox扫描指定信道)
        Me.GroupBox2.Controls.Add(Me.Label主信道)
        Me.GroupBox2.Controls.Add(Me.ComboBox主信道)
        Me.GroupBox2.Controls.Add(Me.Label双监控信道)
        Me.GroupBox2.Controls.Add(Me.ComboBox双监控信道)
        Me.GroupBox2.Controls.Add(Me.Label优先信道)
        Me.GroupBox2.Controls.Add(Me.ComboBox优先信道)
        Me.GroupBox2.Controls.Add(Me.CheckBox扫描)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        '
        'Label扫描回复信道模式
        '
        resources.ApplyResources(Me.Label扫描回复信道模式, "Label扫描回复信道模式")
        Me.Label扫描回复信道模式.Name = "Label扫描回复信道模式"
        '
        'ComboBox扫描回复信道模式
        '
        resources.ApplyResources(Me.ComboBox扫描回复信道模式, "ComboBox扫描回复信道模式")
        Me.ComboBox扫描回复信道模式.Name = "ComboBox扫描回复信道模式"
        Me.ComboBox扫描回复信道模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label扫描指定信道
        '
        resources.ApplyResources(Me.Label扫描指定信道, "Label扫描指定信道")
        Me.Label扫描指定信道.Name = "Label扫描指定信道"
        '
        'ComboBox扫描指定信道
        '
        resources.ApplyResources(Me.ComboBox扫描指定信道, "ComboBox扫描指定信道")
        Me.ComboBox扫描指定信道.Name = "ComboBox扫描指定信道"
        Me.ComboBox扫描指定信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label主信道
        '
        resources.ApplyResources(Me.Label主信道, "Label主信道")
        Me.Label主信道.Name = "Label主信道"
        '
        'ComboBox主信道
        '
        resources.ApplyResources(Me.ComboBox主信道, "ComboBox主信道")
        Me.ComboBox主信道.Name = "ComboBox主信道"
        Me.ComboBox主信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label双监控信道
        '
        resources.ApplyResources(Me.Label双监控信道, "Label双监控信道")
        Me.Label双监控信道.Name = "Label双监控信道"
        '
        'ComboBox双监控信道
        '
        resources.ApplyResources(Me.ComboBox双监控信道, "ComboBox双监控信道")
        Me.ComboBox双监控信道.Name = "ComboBox双监控信道"
        Me.ComboBox双监控信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label优先信道
        '
        resources.ApplyResources(Me.Label优先信道, "Label优先信道")
        Me.Label优先信道.Name = "Label优先信道"
        '
        'ComboBox优先信道
        '
        resources.ApplyResources(Me.ComboBox优先信道, "ComboBox优先信道")
        Me.ComboBox优先信道.Name = "ComboBox优先信道"
        Me.ComboBox优先信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'CheckBox扫描
        '
        resources.ApplyResources(Me.CheckBox扫描, "CheckBox扫描")
        Me.CheckBox扫描.Name = "CheckBox扫描"
        '
        'GroupBoxDTMF
        '
        Me.GroupBoxDTMF.Controls.Add(Me.LabelPTTID)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBoxPTTID)
        Me.GroupBoxDTMF.Controls.Add(Me.LabelPTTID码)
        Me.GroupBoxDTMF.Controls.Add(Me.TextBoxPTTID码)
        Me.GroupBoxDTMF.Controls.Add(Me.Label首位码延时时间)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBox首位码延时时间)
        Me.GroupBoxDTMF.Controls.Add(Me.Label双音码延时时间)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBox双音码延时时间)
        Me.GroupBoxDTMF.Controls.Add(Me.Label双音码静音时间)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBox双音码静音时间)
        Me.GroupBoxDTMF.Controls.Add(Me.CheckBox侧音)
        resources.ApplyResources(Me.GroupBoxDTMF, "GroupBoxDTMF")
        Me.GroupBoxDTMF.Name = "GroupBoxDTMF"
        '
        'LabelPTTID
        '
        resources.ApplyResources(Me.LabelPTTID, "LabelPTTID")
        Me.LabelPTTID.Name = "LabelPTTID"
        '
        'ComboBoxPTTID
        '
        resources.ApplyResources(Me.ComboBoxPTTID, "ComboBoxPTTID")
        Me.ComboBoxPTTID.Name = "ComboBoxPTTID"
        Me.ComboBoxPTTID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'LabelPTTID码
        '
        resources.ApplyResources(Me.LabelPTTID码, "LabelPTTID码")
        Me.LabelPTTID码.Name = "LabelPTTID码"
        '
        'TextBoxPTTID码
        '
        resources.ApplyResources(Me.TextBoxPTTID码, "TextBoxPTTID码")
        Me.TextBoxPTTID码.Name = "TextBoxPTTID码"
        '
        'Label首位码延时时间
        '
        resources.ApplyResources(Me.Label首位码延时时间, "Label首位码延时时间")
        Me.Label首位码延时时间.Name = "Label首位码延时时间"
        '
        'ComboBox首位码延时时间
        '
        resources.ApplyResources(Me.ComboBox首位码延时时间, "ComboBox首位码延时时间")
        Me.ComboBox首位码延时时间.Name = "ComboBox首位码延时时间"
        Me.ComboBox首位码延时时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label双音码延时时间
        '
        resources.ApplyResources(Me.Label双音码延时时间, "Label双音码延时时间")
        Me.Label双音码延时时间.Name = "Label双音码延时时间"
        '
        'ComboBox双音码延时时间
        '
        resources.ApplyResources(Me.ComboBox双音码延时时间, "ComboBox双音码延时时间")
        Me.ComboBox双音码延时时间.Name = "ComboBox双音码延时时间"
        Me.ComboBox双音码延时时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label双音码静音时间
        '
        resources.ApplyResources(Me.Label双音码静音时间, "Label双音码静音时间")
        Me.Label双音码静音时间.Name = "Label双音码静音时间"
        '
        'ComboBox双音码静音时间
        '
        resources.ApplyResources(Me.ComboBox双音码静音时间, "ComboBox双音码静音时间")
        Me.ComboBox双音码静音时间.Name = "ComboBox双音码静音时间"
        Me.ComboBox双音码静音时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'CheckBox侧音
        '
        resources.ApplyResources(Me.CheckBox侧音, "CheckBox侧音")
        Me.CheckBox侧音.Name = "CheckBox侧音"
        '
        'GroupBox侧键
        '
        Me.GroupBox侧键.Controls.Add(Me.GroupBox侧键1)
        Me.GroupBox侧键.Controls.Add(Me.GroupBox侧键2)
        Me.GroupBox侧键.Controls.Add(Me.Label长按时间)
        Me.GroupBox侧键.Controls.Add(Me.ComboBox长按时间)
        resources.ApplyResources(Me.GroupBox侧键, "GroupBox侧键")
        Me.GroupBox侧键.Name = "GroupBox侧键"
        '
        'GroupBox侧键1
        '
        Me.GroupBox侧键1.Controls.Add(Me.Label侧键1短按)
        Me.GroupBox侧键1.Controls.Add(Me.ComboBox侧键1短按)
        Me.GroupBox侧键1.Controls.Add(Me.Label侧键1长按)
        Me.GroupBox侧键1.Controls.Add(Me.ComboBox侧键1长按)
        resources.ApplyResources(Me.GroupBox侧键1, "GroupBox侧键1")
        Me.GroupBox侧键1.Name = "GroupBox侧键1"
        '
        'Label侧键1短按
        '
        resources.ApplyResources(Me.Label侧键1短按, "Label侧键1短按")
        Me.Label侧键1短按.Name = "Label侧键1短按"
        '
        'ComboBox侧键1短按
        '
        resources.ApplyResources(Me.ComboBox侧键1短按, "ComboBox侧键1短按")
        Me.ComboBox侧键1短按.Name = "ComboBox侧键1短按"
        Me.ComboBox侧键1短按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label侧键1长按
        '
        resources.ApplyResources(Me.Label侧键1长按, "Label侧键1长按")
        Me.Label侧键1长按.Name = "Label侧键1长按"
        '
        'ComboBox侧键1长按
        '
        resources.ApplyResources(Me.ComboBox侧键1长按, "ComboBox侧键1长按")
        Me.ComboBox侧键1长按.Name = "ComboBox侧键1长按"
        Me.ComboBox侧键1长按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'GroupBox侧键2
        '
        Me.GroupBox侧键2.Controls.Add(Me.Label6)
        Me.GroupBox侧键2.Controls.Add(Me.ComboBox侧键2短按)
        Me.GroupBox侧键2.Controls.Add(Me.Label5)
        Me.GroupBox侧键2.Controls.Add(Me.ComboBox侧键2长按)
        resources.ApplyResources(Me.GroupBox侧键2, "GroupBox侧键2")
        Me.GroupBox侧键2.Name = "GroupBox侧键2"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'ComboBox侧键2短按
        '
        resources.ApplyResources(Me.ComboBox侧键2短按, "ComboBox侧键2短按")
        Me.ComboBox侧键2短按.Name = "ComboBox侧键2短按"
        Me.ComboBox侧键2短按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'ComboBox侧键2长按
        '
        resources.ApplyResources(Me.ComboBox侧键2长按, "ComboBox侧键2长按")
        Me.ComboBox侧键2长按.Name = "ComboBox侧键2长按"
        Me.ComboBox侧键2长按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label长按时间
        '
        resources.ApplyResources(Me.Label长按时间, "Label长按时间")
        Me.Label长按时间.Name = "Label长按时间"
        '
        'ComboBox长按时间
        '
        resources.ApplyResources(Me.ComboBox长按时间, "ComboBox长按时间")
        Me.ComboBox长按时间.Name = "ComboBox长按时间"
        Me.ComboBox长按时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1机型)
        Me.GroupBox1.Controls.Add(Me.ComboBox机型)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox静噪等级)
        Me.GroupBox1.Controls.Add(Me.Label监听)
        Me.GroupBox1.Controls.Add(Me.ComboBox监听)
        Me.GroupBox1.Controls.Add(Me.Label功率)
        Me.GroupBox1.Controls.Add(Me.ComboBox功率)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox超时禁发)
        Me.GroupBox1.Controls.Add(Me.LabelTOT预报警时间)
        Me.GroupBox1.Controls.Add(Me.ComboBoxTOT预报警时间)
        Me.GroupBox1.Controls.Add(Me.Label可再键时间)
        Me.GroupBox1.Controls.Add(Me.ComboBox可再键时间)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox声控增益)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox声控延时时间)
        Me.GroupBox1.Controls.Add(Me.Label语音报号)
        Me.GroupBox1.Controls.Add(Me.ComboBox语音报号)
        Me.GroupBox1.Controls.Add(Me.Label尾音消除)
        Me.GroupBox1.Controls.Add(Me.ComboBox尾音消除)
        Me.GroupBox1.Controls.Add(Me.Label省电模式)
        Me.GroupBox1.Controls.Add(Me.ComboBox省电模式)
        Me.GroupBox1.Controls.Add(Me.Label脱网模式)
        Me.GroupBox1.Controls.Add(Me.ComboBox脱网模式)
        Me.GroupBox1.Controls.Add(Me.Label紧急呼叫开关)
        Me.GroupBox1.Controls.Add(Me.ComboBox紧急呼叫开关)
        Me.GroupBox1.Controls.Add(Me.Label指定信道报警)
        Me.GroupBox1.Controls.Add(Me.ComboBox指定信道报警)
        Me.GroupBox1.Controls.Add(Me.Label单独工作时间表)
        Me.GroupBox1.Controls.Add(Me.ComboBox单独工作时间表)
        Me.GroupBox1.Controls.Add(Me.Label电子串号)
        Me.GroupBox1.Controls.Add(Me.TextBox电子串号)
        Me.GroupBox1.Controls.Add(Me.CheckBox按键音)
        Me.GroupBox1.Controls.Add(Me.CheckBox省电)
        Me.GroupBox1.Controls.Add(Me.CheckBox声控开关)
        Me.GroupBox1.Controls.Add(Me.CheckBox拒绝紧急报警)
        Me.GroupBox1.Controls.Add(Me.CheckBox报警并发PTTID)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        '
        'Label1机型
        '
        resources.ApplyResources(Me.Label1机型, "Label1机型")
        Me.Label1机型.Name = "Label1机型"
        '
        'ComboBox机型
        '
        resources.ApplyResources(Me.ComboBox机型, "ComboBox机型")
        Me.ComboBox机型.Name = "ComboBox机型"
        Me.ComboBox机型.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox机型.Items.AddRange(New Object() {resources.GetString("ComboBox机型.Items"), resources.GetString("ComboBox机型.Items1"), resources.GetString("ComboBox机型.Items2")})
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'ComboBox静噪等级
        '
        resources.ApplyResources(Me.ComboBox静噪等级, "ComboBox静噪等级")
        Me.ComboBox静噪等级.Name = "ComboBox静噪等级"
        Me.ComboBox静噪等级.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label监听
        '
        resources.ApplyResources(Me.Label监听, "Label监听")
        Me.Label监听.Name = "Label监听"
        '
        'ComboBox监听
        '
        resources.ApplyResources(Me.ComboBox监听, "ComboBox监听")
        Me.ComboBox监听.Name = "ComboBox监听"
        Me.ComboBox监听.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label功率
        '
        resources.ApplyResources(Me.Label功率, "Label功率")
        Me.Label功率.Name = "Label功率"
        '
        'ComboBox功率
        '
        resources.ApplyResources(Me.ComboBox功率, "ComboBox功率")
        Me.ComboBox功率.Name = "ComboBox功率"
        Me.ComboBox功率.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'ComboBox超时禁发
        '
        resources.ApplyResources(Me.ComboBox超时禁发, "ComboBox超时禁发")
        Me.ComboBox超时禁发.Name = "ComboBox超时禁发"
        Me.ComboBox超时禁发.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'LabelTOT预报警时间
        '
        resources.ApplyResources(Me.LabelTOT预报警时间, "LabelTOT预报警时间")
        Me.LabelTOT预报警时间.Name = "LabelTOT预报警时间"
        '
        'ComboBoxTOT预报警时间
        '
        resources.ApplyResources(Me.ComboBoxTOT预报警时间, "ComboBoxTOT预报警时间")
        Me.ComboBoxTOT预报警时间.Name = "ComboBoxTOT预报警时间"
        Me.ComboBoxTOT预报警时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label可再键时间
        '
        resources.ApplyResources(Me.Label可再键时间, "Label可再键时间")
        Me.Label可再键时间.Name = "Label可再键时间"
        '
        'ComboBox可再键时间
        '
        resources.ApplyResources(Me.ComboBox可再键时间, "ComboBox可再键时间")
        Me.ComboBox可再键时间.Name = "ComboBox可再键时间"
        Me.ComboBox可再键时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'ComboBox声控增益
        '
        resources.ApplyResources(Me.ComboBox声控增益, "ComboBox声控增益")
        Me.ComboBox声控增益.Name = "ComboBox声控增益"
        Me.ComboBox声控增益.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'ComboBox声控延时时间
        '
        resources.ApplyResources(Me.ComboBox声控延时时间, "ComboBox声控延时时间")
        Me.ComboBox声控延时时间.Name = "ComboBox声控延时时间"
        Me.ComboBox声控延时时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label语音报号
        '
        resources.ApplyResources(Me.Label语音报号, "Label语音报号")
        Me.Label语音报号.Name = "Label语音报号"
        '
        'ComboBox语音报号
        '
        resources.ApplyResources(Me.ComboBox语音报号, "ComboBox语音报号")
        Me.ComboBox语音报号.Name = "ComboBox语音报号"
        Me.ComboBox语音报号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label尾音消除
        '
        resources.ApplyResources(Me.Label尾音消除, "Label尾音消除")
        Me.Label尾音消除.Name = "Label尾音消除"
        '
        'ComboBox尾音消除
        '
        resources.ApplyResources(Me.ComboBox尾音消除, "ComboBox尾音消除")
        Me.ComboBox尾音消除.Name = "ComboBox尾音消除"
        Me.ComboBox尾音消除.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label省电模式
        '
        resources.ApplyResources(Me.Label省电模式, "Label省电模式")
        Me.Label省电模式.Name = "Label省电模式"
        '
        'ComboBox省电模式
        '
        resources.ApplyResources(Me.ComboBox省电模式, "ComboBox省电模式")
        Me.ComboBox省电模式.Name = "ComboBox省电模式"
        Me.ComboBox省电模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label脱网模式
        '
        resources.ApplyResources(Me.Label脱网模式, "Label脱网模式")
        Me.Label脱网模式.Name = "Label脱网模式"
        '
        'ComboBox脱网模式
        '
        resources.ApplyResources(Me.ComboBox脱网模式, "ComboBox脱网模式")
        Me.ComboBox脱网模式.Name = "ComboBox脱网模式"
        Me.ComboBox脱网模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label紧急呼叫开关
        '
        resources.ApplyResources(Me.Label紧急呼叫开关, "Label紧急呼叫开关")
        Me.Label紧急呼叫开关.Name = "Label紧急呼叫开关"
        '
        'ComboBox紧急呼叫开关
        '
        resources.ApplyResources(Me.ComboBox紧急呼叫开关, "ComboBox紧急呼叫开关")
        Me.ComboBox紧急呼叫开关.Name = "ComboBox紧急呼叫开关"
        Me.ComboBox紧急呼叫开关.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label指定信道报警
        '
        resources.ApplyResources(Me.Label指定信道报警, "Label指定信道报警")
        Me.Label指定信道报警.Name = "Label指定信道报警"
        '
        'ComboBox指定信道报警
        '
        resources.ApplyResources(Me.ComboBox指定信道报警, "ComboBox指定信道报警")
        Me.ComboBox指定信道报警.Name = "ComboBox指定信道报警"
        Me.ComboBox指定信道报警.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label单独工作时间表
        '
        resources.ApplyResources(Me.Label单独工作时间表, "Label单独工作时间表")
        Me.Label单独工作时间表.Name = "Label单独工作时间表"
        '
        'ComboBox单独工作时间表
        '
        resources.ApplyResources(Me.ComboBox单独工作时间表, "ComboBox单独工作时间表")
        Me.ComboBox单独工作时间表.Name = "ComboBox单独工作时间表"
        '
        'Label电子串号
        '
        resources.ApplyResources(Me.Label电子串号, "Label电子串号")
        Me.Label电子串号.Name = "Label电子串号"
        '
        'TextBox电子串号
        '
        resources.ApplyResources(Me.TextBox电子串号, "TextBox电子串号")
        Me.TextBox电子串号.Name = "TextBox电子串号"
        Me.TextBox电子串号.ReadOnly = True
        '
        'CheckBox按键音
        '
        resources.ApplyResources(Me.CheckBox按键音, "CheckBox按键音")
        Me.CheckBox按键音.Name = "CheckBox按键音"
        '
        'CheckBox省电
        '
        resources.ApplyResources(Me.CheckBox省电, "CheckBox省电")
        Me.CheckBox省电.Name = "CheckBox省电"
        '
        'CheckBox声控开关
        '
        resources.ApplyResources(Me.CheckBox声控开关, "CheckBox声控开关")
        Me.CheckBox声控开关.Name = "CheckBox声控开关"
        '
        'CheckBox拒绝紧急报警
        '
        resources.ApplyResources(Me.CheckBox拒绝紧急报警, "CheckBox拒绝紧急报警")
        Me.CheckBox拒绝紧急报警.Name = "CheckBox拒绝紧急报警"
        '
        'CheckBox报警并发PTTID
        '
        resources.ApplyResources(Me.CheckBox报警并发PTTID, "CheckBox报警并发PTTID")
        Me.CheckBox报警并发PTTID.Name = "CheckBox报警并发PTTID"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label密码)
        Me.GroupBox3.Controls.Add(Me.TextBox密码)
        Me.GroupBox3.Controls.Add(Me.Button1)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        '
        'Label密码
        '
        resources.ApplyResources(Me.Label密码, "Label密码")
        Me.Label密码.Name = "Label密码"
        '
        'TextBox密码
        '
        resources.ApplyResources(Me.TextBox密码, "TextBox密码")
        Me.TextBox密码.Name = "TextBox密码"
        Me.TextBox密码.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        '
        'GroupBox参数
        '
        Me.GroupBox参数.Controls.Add(Me.Label10)
        Me.GroupBox参数.Controls.Add(Me.TextBox参考晶体)
        Me.GroupBox参数.Controls.Add(Me.Label11)
        Me.GroupBox参数.Controls.Add(Me.TextBox中频)
        Me.GroupBox参数.Controls.Add(Me.Label7)
        Me.GroupBox参数.Controls.Add(Me.TextBox350电调电压)
        Me.GroupBox参数.Controls.Add(Me.Label8)
        Me.GroupBox参数.Controls.Add(Me.TextBox370电调电压)
        Me.GroupBox参数.Controls.Add(Me.Label9)
        Me.GroupBox参数.Controls.Add(Me.TextBox390电调电压)
        Me.GroupBox参数.Controls.Add(Me.Button参数读频)
        Me.GroupBox参数.Controls.Add(Me.Button参数写频)
        resources.ApplyResources(Me.GroupBox参数, "GroupBox参数")
        Me.GroupBox参数.Name = "GroupBox参数"
        Me.GroupBox参数.Enabled = False
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'TextBox参考晶体
        '
        resources.ApplyResources(Me.TextBox参考晶体, "TextBox参考晶体")
        Me.TextBox参考晶体.Name = "TextBox参考晶体"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'TextBox中频
        '
        resources.ApplyResources(Me.TextBox中频, "TextBox中频")
        Me.TextBox中频.Name = "TextBox中频"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'TextBox350电调电压
        '
        resources.ApplyResources(Me.TextBox350电调电压, "TextBox350电调电压")
        Me.TextBox350电调电压.Name = "TextBox350电调电压"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'TextBox370电调电压
        '
        resources.ApplyResources(Me.TextBox370电调电压, "TextBox370电调电压")
        Me.TextBox370电调电压.Name = "TextBox370电调电压"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'TextBox390电调电压
        '
        resources.ApplyResources(Me.TextBox390电调电压, "TextBox390电调电压")
        Me.TextBox390电调电压.Name = "TextBox390电调电压"
        '
        'Button参数读频
        '
        resources.ApplyResources(Me.Button参数读频, "Button参数读频")
        Me.Button参数读频.Name = "Button参数读频"
        '
        'Button参数写频
        '
        resources.ApplyResources(Me.Button参数写频, "Button参数写频")
        Me.Button参数写频.Name = "Button参数写频"
        '
        'Column接收频率
        '
        resources.ApplyResources(Me.Column接收频率, "Column接收频率")
        Me.Column接收频率.Name = "Column接收频率"
        Me.Column接收频率.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column发射频率
        '
        resources.ApplyResources(Me.Column发射频率, "Column发射频率")
        Me.Column发射频率.Name = "Column发射频率"
        Me.Column发射频率.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column亚音频解码
        '
        resources.ApplyResources(Me.Column亚音频解码, "Column亚音频解码")
        Me.Column亚音频解码.Name = "Column亚音频解码"
        '
        'Column亚音频编码
        '
        resources.ApplyResources(Me.Column亚音频编码, "Column亚音频编码")
        Me.Column亚音频编码.Name = "Column亚音频编码"
        '
        'Column信道
        '
        resources.ApplyResources(Me.Column信道, "Column信道")
        Me.Column信道.Name = "Column信道"
        '
        'Column信令
        '
        resources.ApplyResources(Me.Column信令, "Column信令")
        Me.Column信令.Name = "Column信令"
        '
        'Column宽窄带
        '
        resources.ApplyResources(Me.Column宽窄带, "Column宽窄带")
        Me.Column宽窄带.Name = "Column宽窄带"
        '
        'Column繁忙禁发
        '
        resources.ApplyResources(Me.Column繁忙禁发, "Column繁忙禁发")
        Me.Column繁忙禁发.Name = "Column繁忙禁发"
        '
        'Column扫描添加
        '
        resources.ApplyResources(Me.Column扫描添加, "Column扫描添加")
        Me.Column扫描添加.Name = "Column扫描添加"
        '
        'Column发射功率
        '
        resources.ApplyResources(Me.Column发射功率, "Column发射功率")
        Me.Column发射功率.Name = "Column发射功率"
        '
        'OpenFileDialog1
        '
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        '
        'SaveFileDialog1
        '
        resources.ApplyResources(Me.SaveFileDialog1, "SaveFileDialog1")
        '
        'Timer1
        '
        Me.Timer1.Interval = 20
        '
        'Form1
        '
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.GroupBox参数)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox侧键)
        Me.Controls.Add(Me.GroupBoxDTMF)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TabControl嵌入信息)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl嵌入信息.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBoxDTMF.ResumeLayout(False)
        Me.GroupBoxDTMF.PerformLayout()
        Me.GroupBox侧键.ResumeLayout(False)
        Me.GroupBox侧键.PerformLayout()
        Me.GroupBox侧键1.ResumeLayout(False)
        Me.GroupBox侧键1.PerformLayout()
        Me.GroupBox侧键2.ResumeLayout(False)
        Me.GroupBox侧键2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox参数.ResumeLayout(False)
        Me.GroupBox参数.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 文件FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 编辑PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 帮助HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents 新建NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 读频RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 写频WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于TCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 通信端口CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COMToolStripMenuItem As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel端口 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox省电 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox按键音 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox超时禁发 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox声控增益 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox静噪等级 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl嵌入信息 As System.Windows.Forms.TabControl
    Friend WithEvents ComboBox紧急呼叫开关 As System.Windows.Forms.ComboBox
    Friend WithEvents Label紧急呼叫开关 As System.Windows.Forms.Label
    Friend WithEvents ComboBox尾音消除 As System.Windows.Forms.ComboBox
    Friend WithEvents Label尾音消除 As System.Windows.Forms.Label
    Friend WithEvents CheckBox拒绝紧急报警 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox声控开关 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox声控延时时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDTMF As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox双音码延时时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label双音码延时时间 As System.Windows.Forms.Label
    Friend WithEvents ComboBox首位码延时时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label首位码延时时间 As System.Windows.Forms.Label
    Friend WithEvents ComboBox双音码静音时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label双音码静音时间 As System.Windows.Forms.Label
End Class
