Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.文件FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新建NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打开OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.退出XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.编辑PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.读频RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.写频WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.通信端口CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COMToolStripMenuItem = New System.Windows.Forms.ToolStripComboBox()
        Me.帮助HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于TCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel端口 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TextBoxMinFreqRang = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBoxMaxFreqRang = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox功率调试 = New System.Windows.Forms.GroupBox()
        Me.TextBox高频率低功率 = New System.Windows.Forms.TextBox()
        Me.TextBox高频率中功率 = New System.Windows.Forms.TextBox()
        Me.TextBox高频率高功率 = New System.Windows.Forms.TextBox()
        Me.TextBox高频率 = New System.Windows.Forms.TextBox()
        Me.TextBox中频率低功率 = New System.Windows.Forms.TextBox()
        Me.TextBox中频率中功率 = New System.Windows.Forms.TextBox()
        Me.TextBox中频率高功率 = New System.Windows.Forms.TextBox()
        Me.TextBox中频率 = New System.Windows.Forms.TextBox()
        Me.TextBox低频率低功率 = New System.Windows.Forms.TextBox()
        Me.Label低功率 = New System.Windows.Forms.Label()
        Me.TextBox低频率中功率 = New System.Windows.Forms.TextBox()
        Me.Label中功率 = New System.Windows.Forms.Label()
        Me.TextBox低频率高功率 = New System.Windows.Forms.TextBox()
        Me.TextBox低频率 = New System.Windows.Forms.TextBox()
        Me.Label高功率 = New System.Windows.Forms.Label()
        Me.Label功率调整频率 = New System.Windows.Forms.Label()
        Me.GroupBox调试窄带 = New System.Windows.Forms.GroupBox()
        Me.TextBox窄4550MHZ频偏 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox窄4095MHZ频偏 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox窄1750幅度 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox窄DTMF幅度 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox窄DCS频偏 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox窄CTC频偏 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox窄频偏 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox窄带关闭阀值 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox窄带开启阀值 = New System.Windows.Forms.TextBox()
        Me.TextBox宽带关闭阀值 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBoxVOX关闭阀值 = New System.Windows.Forms.TextBox()
        Me.TextBox宽带噪声开启阀值 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox发射最高电压 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox晶体偏差 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox发射2级 = New System.Windows.Forms.TextBox()
        Me.TextBox发射1级 = New System.Windows.Forms.TextBox()
        Me.TextBox发射低压 = New System.Windows.Forms.TextBox()
        Me.TextBox待机2级 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox待机1级 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox待机低压 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox调试VOX等级9级 = New System.Windows.Forms.TextBox()
        Me.TextBox调试VOX等级1级 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox调试静噪等级9级 = New System.Windows.Forms.TextBox()
        Me.Label调试静噪等级9级 = New System.Windows.Forms.Label()
        Me.TextBox调试静噪等级1级 = New System.Windows.Forms.TextBox()
        Me.Label调试静噪等级1级 = New System.Windows.Forms.Label()
        Me.Label调试静噪等级 = New System.Windows.Forms.Label()
        Me.GroupBox调试宽带 = New System.Windows.Forms.GroupBox()
        Me.TextBox宽4550MHZ频偏 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox宽4095MHZ频偏 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox宽1750幅度 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox宽DTMF幅度 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox宽DCS频偏 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox宽CTC频偏 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox宽频偏 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox密码 = New System.Windows.Forms.TextBox()
        Me.Label密码 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox特殊码延时 = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ComboBox预载波时间 = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.CheckBox侧音 = New System.Windows.Forms.CheckBox()
        Me.CheckBox显示PTTID = New System.Windows.Forms.CheckBox()
        Me.TextBoxPTTID = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBoxPTTID发射 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox数码延时时间 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ComboBox首位DTMF码延时 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox数码间隔时间 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button读密码 = New System.Windows.Forms.Button()
        Me.Button密码修改 = New System.Windows.Forms.Button()
        Me.TextBox确认新密码 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox显示写频密码 = New System.Windows.Forms.TextBox()
        Me.TextBox写频密码 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxDTMF = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ComboBox倒频 = New System.Windows.Forms.ComboBox()
        Me.ComboBox差频方向 = New System.Windows.Forms.ComboBox()
        Me.Label差频方向 = New System.Windows.Forms.Label()
        Me.Label差频值 = New System.Windows.Forms.Label()
        Me.TextBox差频值 = New System.Windows.Forms.TextBox()
        Me.ComboBox扫描添加 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ComboBox繁忙禁发 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox发射功率 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBox宽窄带 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBox亚音频编码 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox亚音频解码 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox接收频率 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox发射频率 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox背光灯模式 = New System.Windows.Forms.ComboBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.ComboBox紧急信道 = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ComboBoxCall铃 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.CheckBox扩频 = New System.Windows.Forms.CheckBox()
        Me.TextBox电子串号 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CheckBox启用收音机 = New System.Windows.Forms.CheckBox()
        Me.ComboBox优先信道 = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ComboBox自动关机 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ComboBox声控延时 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ComboBox消除尾音 = New System.Windows.Forms.ComboBox()
        Me.Label消除尾音 = New System.Windows.Forms.Label()
        Me.CheckBox键锁定 = New System.Windows.Forms.CheckBox()
        Me.TextBox开机显示1 = New System.Windows.Forms.TextBox()
        Me.CheckBox显示信道别名 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox开机显示2 = New System.Windows.Forms.TextBox()
        Me.CheckBox收音机自动切换 = New System.Windows.Forms.CheckBox()
        Me.ComboBox步进频率 = New System.Windows.Forms.ComboBox()
        Me.CheckBox省电 = New System.Windows.Forms.CheckBox()
        Me.CheckBox按键音 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox键盘锁 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox紧急呼叫开关 = New System.Windows.Forms.ComboBox()
        Me.ComboBox扫描模式 = New System.Windows.Forms.ComboBox()
        Me.Label紧急呼叫开关 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox工作模式 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox发射结束音 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox超时禁发 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox背光灯 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox声控增益 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox静噪等级 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label发射时间 = New System.Windows.Forms.Label()
        Me.ComboBox发射时间 = New System.Windows.Forms.ComboBox()
        Me.Label接收时间 = New System.Windows.Forms.Label()
        Me.ComboBox接收时间 = New System.Windows.Forms.ComboBox()
        Me.ComboBox宽窄带总设 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CheckBox倒频 = New System.Windows.Forms.CheckBox()
        Me.CheckBox开机密码 = New System.Windows.Forms.CheckBox()
        Me.CheckBox频率模式开 = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox开机密码 = New System.Windows.Forms.TextBox()
        Me.CheckBox屏蔽菜单 = New System.Windows.Forms.CheckBox()
        Me.CheckBox显示功率菜单 = New System.Windows.Forms.CheckBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column接收频率 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column发射频率 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column亚音频解码 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column亚音频编码 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column发射功率 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column宽窄带 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column繁忙禁发 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column扫描添加 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column倒频 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ColumnDTMF = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column信道别名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox功率调试.SuspendLayout()
        Me.GroupBox调试窄带.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox调试宽带.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AccessibleDescription = Nothing
        Me.MenuStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Font = Nothing
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件FToolStripMenuItem, Me.编辑PToolStripMenuItem, Me.通信端口CToolStripMenuItem, Me.帮助HToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        '文件FToolStripMenuItem
        '
        Me.文件FToolStripMenuItem.AccessibleDescription = Nothing
        Me.文件FToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.文件FToolStripMenuItem, "文件FToolStripMenuItem")
        Me.文件FToolStripMenuItem.BackgroundImage = Nothing
        Me.文件FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建NToolStripMenuItem, Me.打开OToolStripMenuItem, Me.保存SToolStripMenuItem, Me.ToolStripSeparator1, Me.退出XToolStripMenuItem})
        Me.文件FToolStripMenuItem.Name = "文件FToolStripMenuItem"
        Me.文件FToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '新建NToolStripMenuItem
        '
        Me.新建NToolStripMenuItem.AccessibleDescription = Nothing
        Me.新建NToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.新建NToolStripMenuItem, "新建NToolStripMenuItem")
        Me.新建NToolStripMenuItem.BackgroundImage = Nothing
        Me.新建NToolStripMenuItem.Name = "新建NToolStripMenuItem"
        Me.新建NToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '打开OToolStripMenuItem
        '
        Me.打开OToolStripMenuItem.AccessibleDescription = Nothing
        Me.打开OToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.打开OToolStripMenuItem, "打开OToolStripMenuItem")
        Me.打开OToolStripMenuItem.BackgroundImage = Nothing
        Me.打开OToolStripMenuItem.Name = "打开OToolStripMenuItem"
        Me.打开OToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '保存SToolStripMenuItem
        '
        Me.保存SToolStripMenuItem.AccessibleDescription = Nothing
        Me.保存SToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.保存SToolStripMenuItem, "保存SToolStripMenuItem")
        Me.保存SToolStripMenuItem.BackgroundImage = Nothing
        Me.保存SToolStripMenuItem.Name = "保存SToolStripMenuItem"
        Me.保存SToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        '退出XToolStripMenuItem
        '
        Me.退出XToolStripMenuItem.AccessibleDescription = Nothing
        Me.退出XToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.退出XToolStripMenuItem, "退出XToolStripMenuItem")
        Me.退出XToolStripMenuItem.BackgroundImage = Nothing
        Me.退出XToolStripMenuItem.Name = "退出XToolStripMenuItem"
        Me.退出XToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '编辑PToolStripMenuItem
        '
        Me.编辑PToolStripMenuItem.AccessibleDescription = Nothing
        Me.编辑PToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.编辑PToolStripMenuItem, "编辑PToolStripMenuItem")
        Me.编辑PToolStripMenuItem.BackgroundImage = Nothing
        Me.编辑PToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.读频RToolStripMenuItem, Me.写频WToolStripMenuItem})
        Me.编辑PToolStripMenuItem.Name = "编辑PToolStripMenuItem"
        Me.编辑PToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '读频RToolStripMenuItem
        '
        Me.读频RToolStripMenuItem.AccessibleDescription = Nothing
        Me.读频RToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.读频RToolStripMenuItem, "读频RToolStripMenuItem")
        Me.读频RToolStripMenuItem.BackgroundImage = Nothing
        Me.读频RToolStripMenuItem.Name = "读频RToolStripMenuItem"
        Me.读频RToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '写频WToolStripMenuItem
        '
        Me.写频WToolStripMenuItem.AccessibleDescription = Nothing
        Me.写频WToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.写频WToolStripMenuItem, "写频WToolStripMenuItem")
        Me.写频WToolStripMenuItem.BackgroundImage = Nothing
        Me.写频WToolStripMenuItem.Name = "写频WToolStripMenuItem"
        Me.写频WToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '通信端口CToolStripMenuItem
        '
        Me.通信端口CToolStripMenuItem.AccessibleDescription = Nothing
        Me.通信端口CToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.通信端口CToolStripMenuItem, "通信端口CToolStripMenuItem")
        Me.通信端口CToolStripMenuItem.BackgroundImage = Nothing
        Me.通信端口CToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COMToolStripMenuItem})
        Me.通信端口CToolStripMenuItem.Name = "通信端口CToolStripMenuItem"
        Me.通信端口CToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'COMToolStripMenuItem
        '
        Me.COMToolStripMenuItem.AccessibleDescription = Nothing
        Me.COMToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.COMToolStripMenuItem, "COMToolStripMenuItem")
        Me.COMToolStripMenuItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMToolStripMenuItem.Name = "COMToolStripMenuItem"
        '
        '帮助HToolStripMenuItem
        '
        Me.帮助HToolStripMenuItem.AccessibleDescription = Nothing
        Me.帮助HToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.帮助HToolStripMenuItem, "帮助HToolStripMenuItem")
        Me.帮助HToolStripMenuItem.BackgroundImage = Nothing
        Me.帮助HToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关于TCToolStripMenuItem})
        Me.帮助HToolStripMenuItem.Name = "帮助HToolStripMenuItem"
        Me.帮助HToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '关于TCToolStripMenuItem
        '
        Me.关于TCToolStripMenuItem.AccessibleDescription = Nothing
        Me.关于TCToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.关于TCToolStripMenuItem, "关于TCToolStripMenuItem")
        Me.关于TCToolStripMenuItem.BackgroundImage = Nothing
        Me.关于TCToolStripMenuItem.Name = "关于TCToolStripMenuItem"
        Me.关于TCToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AccessibleDescription = Nothing
        Me.ToolStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.Font = Nothing
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.ToolStripLabel1, Me.ToolStripSeparator4, Me.ToolStripLabel2})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AccessibleDescription = Nothing
        Me.ToolStripButton1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.BackgroundImage = Nothing
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.AccessibleDescription = Nothing
        Me.ToolStripButton2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.BackgroundImage = Nothing
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.AccessibleDescription = Nothing
        Me.ToolStripButton3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.BackgroundImage = Nothing
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.AccessibleDescription = Nothing
        Me.ToolStripButton5.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.BackgroundImage = Nothing
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources._1
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.AccessibleDescription = Nothing
        Me.ToolStripButton4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.BackgroundImage = Nothing
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AccessibleDescription = Nothing
        Me.ToolStripSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.AccessibleDescription = Nothing
        Me.ToolStripLabel1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        Me.ToolStripLabel1.BackgroundImage = Nothing
        Me.ToolStripLabel1.Image = My.Resources.Resources.china_flag
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.AccessibleDescription = Nothing
        Me.ToolStripSeparator4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.AccessibleDescription = Nothing
        Me.ToolStripLabel2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        Me.ToolStripLabel2.BackgroundImage = Nothing
        Me.ToolStripLabel2.Image = My.Resources.Resources.united_kingdom_great_britain
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AccessibleDescription = Nothing
        Me.StatusStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.BackgroundImage = Nothing
        Me.StatusStrip1.Font = Nothing
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel端口})
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabel端口
        '
        Me.ToolStripStatusLabel端口.AccessibleDescription = Nothing
        Me.ToolStripStatusLabel端口.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripStatusLabel端口, "ToolStripStatusLabel端口")
        Me.ToolStripStatusLabel端口.BackgroundImage = Nothing
        Me.ToolStripStatusLabel端口.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel端口.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel端口.Name = "ToolStripStatusLabel端口"
        '
        'SerialPort1
        '
        Me.SerialPort1.DtrEnable = True
        Me.SerialPort1.RtsEnable = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        '
        'SaveFileDialog1
        '
        resources.ApplyResources(Me.SaveFileDialog1, "SaveFileDialog1")
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleDescription = Nothing
        Me.TabPage3.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.BackgroundImage = Nothing
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.TextBox密码)
        Me.TabPage3.Controls.Add(Me.Label密码)
        Me.TabPage3.Font = Nothing
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.AccessibleDescription = Nothing
        Me.GroupBox7.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.BackgroundImage = Nothing
        Me.GroupBox7.Controls.Add(Me.TextBoxMinFreqRang)
        Me.GroupBox7.Controls.Add(Me.Label72)
        Me.GroupBox7.Controls.Add(Me.TextBoxMaxFreqRang)
        Me.GroupBox7.Controls.Add(Me.Label73)
        Me.GroupBox7.Controls.Add(Me.Button4)
        Me.GroupBox7.Controls.Add(Me.Button3)
        Me.GroupBox7.Controls.Add(Me.Button2)
        Me.GroupBox7.Controls.Add(Me.GroupBox功率调试)
        Me.GroupBox7.Controls.Add(Me.GroupBox调试窄带)
        Me.GroupBox7.Controls.Add(Me.GroupBox6)
        Me.GroupBox7.Controls.Add(Me.GroupBox调试宽带)
        Me.GroupBox7.Font = Nothing
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'TextBoxMinFreqRang
        '
        Me.TextBoxMinFreqRang.AccessibleDescription = Nothing
        Me.TextBoxMinFreqRang.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMinFreqRang, "TextBoxMinFreqRang")
        Me.TextBoxMinFreqRang.BackgroundImage = Nothing
        Me.TextBoxMinFreqRang.Font = Nothing
        Me.TextBoxMinFreqRang.Name = "TextBoxMinFreqRang"
        '
        'Label72
        '
        Me.Label72.AccessibleDescription = Nothing
        Me.Label72.AccessibleName = Nothing
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.Font = Nothing
        Me.Label72.Name = "Label72"
        '
        'TextBoxMaxFreqRang
        '
        Me.TextBoxMaxFreqRang.AccessibleDescription = Nothing
        Me.TextBoxMaxFreqRang.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxMaxFreqRang, "TextBoxMaxFreqRang")
        Me.TextBoxMaxFreqRang.BackgroundImage = Nothing
        Me.TextBoxMaxFreqRang.Font = Nothing
        Me.TextBoxMaxFreqRang.Name = "TextBoxMaxFreqRang"
        '
        'Label73
        '
        Me.Label73.AccessibleDescription = Nothing
        Me.Label73.AccessibleName = Nothing
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Font = Nothing
        Me.Label73.Name = "Label73"
        '
        'Button4
        '
        Me.Button4.AccessibleDescription = Nothing
        Me.Button4.AccessibleName = Nothing
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.BackgroundImage = Nothing
        Me.Button4.Font = Nothing
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.AccessibleDescription = Nothing
        Me.Button3.AccessibleName = Nothing
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.BackgroundImage = Nothing
        Me.Button3.Font = Nothing
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = Nothing
        Me.Button2.AccessibleName = Nothing
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.BackgroundImage = Nothing
        Me.Button2.Font = Nothing
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox功率调试
        '
        Me.GroupBox功率调试.AccessibleDescription = Nothing
        Me.GroupBox功率调试.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox功率调试, "GroupBox功率调试")
        Me.GroupBox功率调试.BackgroundImage = Nothing
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率低功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率中功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率高功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率低功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率中功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率高功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率低功率)
        Me.GroupBox功率调试.Controls.Add(Me.Label低功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率中功率)
        Me.GroupBox功率调试.Controls.Add(Me.Label中功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率高功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率)
        Me.GroupBox功率调试.Controls.Add(Me.Label高功率)
        Me.GroupBox功率调试.Controls.Add(Me.Label功率调整频率)
        Me.GroupBox功率调试.Font = Nothing
        Me.GroupBox功率调试.Name = "GroupBox功率调试"
        Me.GroupBox功率调试.TabStop = False
        '
        'TextBox高频率低功率
        '
        Me.TextBox高频率低功率.AccessibleDescription = Nothing
        Me.TextBox高频率低功率.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox高频率低功率, "TextBox高频率低功率")
        Me.TextBox高频率低功率.BackgroundImage = Nothing
        Me.TextBox高频率低功率.Font = Nothing
        Me.TextBox高频率低功率.Name = "TextBox高频率低功率"
        '
        'TextBox高频率中功率
        '
        Me.TextBox高频率中功率.AccessibleDescription = Nothing
        Me.TextBox高频率中功率.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox高频率中功率, "TextBox高频率中功率")
        Me.TextBox高频率中功率.BackgroundImage = Nothing
        Me.TextBox高频率中功率.Font = Nothing
        Me.TextBox高频率中功率.Name = "TextBox高频率中功率"
        '
        'TextBox高频率高功率
        '
        Me.TextBox高频率高功率.AccessibleDescription = Nothing
        Me.TextBox高频率高功率.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox高频率高功率, "TextBox高频率高功率")
        Me.TextBox高频率高功率.BackgroundImage = Nothing
        Me.TextBox高频率高功率.Font = Nothing
        Me.TextBox高频率高功率.Name = "TextBox高频率高功率"
        '
        'TextBox高频率
        '
        Me.TextBox高频率.AccessibleDescription = Nothing
        Me.TextBox高频率.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox高频率, "TextBox高频率")
        Me.TextBox高频率.BackgroundImage = Nothing
        Me.TextBox高频率.Font = Nothing
        Me.TextBox高频率.Name = "TextBox高频率"
        '
        'TextBox中频率低功率
        '
        Me.TextBox中频率低功率.AccessibleDescription = Nothing
        Me.TextBox中频率低功率.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox中频率低功率, "TextBox中频率低功率")
        Me.TextBox中频率低功率.BackgroundImage = Nothing
        Me.TextBox中频率低功率.Font = Nothing
        Me.TextBox中频率低功率.Name = "TextBox中频率低功率"
        '
        'TextBox中频率中功率
        '
        Me.TextBox中频率中功率.AccessibleDescription = Nothing
        Me.TextBox中频率中功率.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox中频率中功率, "TextBox中频率中功率")
        Me.TextBox中频率中功率.BackgroundImage = Nothing
        Me.TextBox中频率中功率.Font = Nothing
        Me.TextBox中频率中功率.Name = "TextBox中频率中功率"
        '
        'TextBox中频率高功率
        '
        Me.TextBox中频率高功率.AccessibleDescription = Nothing
        Me.TextBox中频率高功率.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox中频率高功率, "TextBox中频率高功率")
        Me.TextBox中频率高功率.BackgroundImage = Nothing
        Me.TextBox中频率高功率.Font = Nothing
        Me.TextBox中频率高功率.Name = "TextBox中频率高功率"
        '
        'TextBox中频率
        '
        Me.TextBox中频率.AccessibleDescription = Nothing
        Me.TextBox中频率.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox中频率, "TextBox中频率")
        Me.TextBox中频率.BackgroundImage = Nothing
        Me.TextBox中频率.Font = Nothing
        Me.TextBox中频率.Name = "TextBox中频率"
        '
        'TextBox低频率低功率
        '
        Me.TextBox低频率低功率.AccessibleDescription = Nothing
        Me.TextBox低频率低功率.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox低频率低功率, "TextBox低频率低功率")
        Me.TextBox低频率低功率.BackgroundImage = Nothing
        Me.TextBox低频率低功率.Font = Nothing
        Me.TextBox低频率低功率.Name = "TextBox低频率低功率"
        '
        'Label低功率
        '
        Me.Label低功率.AccessibleDescription = Nothing
        Me.Label低功率.AccessibleName = Nothing
        resources.ApplyResources(Me.Label低功率, "Label低功率")
        Me.Label低功率.Font = Nothing
        Me.Label低功率.Name = "Label低功率"
        '
        'TextBox低频率中功率
        '
        Me.TextBox低频率中功率.AccessibleDescription = Nothing
        Me.TextBox低频率中功率.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox低频率中功率, "TextBox低频率中功率")
        Me.TextBox低频率中功率.BackgroundImage = Nothing
        Me.TextBox低频率中功率.Font = Nothing
        Me.TextBox低频率中功率.Name = "TextBox低频率中功率"
        '
        'Label中功率
        '
        Me.Label中功率.AccessibleDescription = Nothing
        Me.Label中功率.AccessibleName = Nothing
        resources.ApplyResources(Me.Label中功率, "Label中功率")
        Me.Label中功率.Font = Nothing
        Me.Label中功率.Name = "Label中功率"
        '
        'TextBox低频率高功率
        '
        Me.TextBox低频率高功率.AccessibleDescription = Nothing
        Me.TextBox低频率高功率.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox低频率高功率, "TextBox低频率高功率")
        Me.TextBox低频率高功率.BackgroundImage = Nothing
        Me.TextBox低频率高功率.Font = Nothing
        Me.TextBox低频率高功率.Name = "TextBox低频率高功率"
        '
        'TextBox低频率
        '
        Me.TextBox低频率.AccessibleDescription = Nothing
        Me.TextBox低频率.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox低频率, "TextBox低频率")
        Me.TextBox低频率.BackgroundImage = Nothing
        Me.TextBox低频率.Font = Nothing
        Me.TextBox低频率.Name = "TextBox低频率"
        '
        'Label高功率
        '
        Me.Label高功率.AccessibleDescription = Nothing
        Me.Label高功率.AccessibleName = Nothing
        resources.ApplyResources(Me.Label高功率, "Label高功率")
        Me.Label高功率.Font = Nothing
        Me.Label高功率.Name = "Label高功率"
        '
        'Label功率调整频率
        '
        Me.Label功率调整频率.AccessibleDescription = Nothing
        Me.Label功率调整频率.AccessibleName = Nothing
        resources.ApplyResources(Me.Label功率调整频率, "Label功率调整频率")
        Me.Label功率调整频率.Font = Nothing
        Me.Label功率调整频率.Name = "Label功率调整频率"
        '
        'GroupBox调试窄带
        '
        Me.GroupBox调试窄带.AccessibleDescription = Nothing
        Me.GroupBox调试窄带.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox调试窄带, "GroupBox调试窄带")
        Me.GroupBox调试窄带.BackgroundImage = Nothing
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄4550MHZ频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label47)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄4095MHZ频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label48)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄1750幅度)
        Me.GroupBox调试窄带.Controls.Add(Me.Label49)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄DTMF幅度)
        Me.GroupBox调试窄带.Controls.Add(Me.Label50)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄DCS频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label51)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄CTC频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label52)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label53)
        Me.GroupBox调试窄带.Font = Nothing
        Me.GroupBox调试窄带.Name = "GroupBox调试窄带"
        Me.GroupBox调试窄带.TabStop = False
        '
        'TextBox窄4550MHZ频偏
        '
        Me.TextBox窄4550MHZ频偏.AccessibleDescription = Nothing
        Me.TextBox窄4550MHZ频偏.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox窄4550MHZ频偏, "TextBox窄4550MHZ频偏")
        Me.TextBox窄4550MHZ频偏.BackgroundImage = Nothing
        Me.TextBox窄4550MHZ频偏.Font = Nothing
        Me.TextBox窄4550MHZ频偏.Name = "TextBox窄4550MHZ频偏"
        '
        'Label47
        '
        Me.Label47.AccessibleDescription = Nothing
        Me.Label47.AccessibleName = Nothing
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Font = Nothing
        Me.Label47.Name = "Label47"
        '
        'TextBox窄4095MHZ频偏
        '
        Me.TextBox窄4095MHZ频偏.AccessibleDescription = Nothing
        Me.TextBox窄4095MHZ频偏.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox窄4095MHZ频偏, "TextBox窄4095MHZ频偏")
        Me.TextBox窄4095MHZ频偏.BackgroundImage = Nothing
        Me.TextBox窄4095MHZ频偏.Font = Nothing
        Me.TextBox窄4095MHZ频偏.Name = "TextBox窄4095MHZ频偏"
        '
        'Label48
        '
        Me.Label48.AccessibleDescription = Nothing
        Me.Label48.AccessibleName = Nothing
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Font = Nothing
        Me.Label48.Name = "Label48"
        '
        'TextBox窄1750幅度
        '
        Me.TextBox窄1750幅度.AccessibleDescription = Nothing
        Me.TextBox窄1750幅度.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox窄1750幅度, "TextBox窄1750幅度")
        Me.TextBox窄1750幅度.BackgroundImage = Nothing
        Me.TextBox窄1750幅度.Font = Nothing
        Me.TextBox窄1750幅度.Name = "TextBox窄1750幅度"
        '
        'Label49
        '
        Me.Label49.AccessibleDescription = Nothing
        Me.Label49.AccessibleName = Nothing
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Font = Nothing
        Me.Label49.Name = "Label49"
        '
        'TextBox窄DTMF幅度
        '
        Me.TextBox窄DTMF幅度.AccessibleDescription = Nothing
        Me.TextBox窄DTMF幅度.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox窄DTMF幅度, "TextBox窄DTMF幅度")
        Me.TextBox窄DTMF幅度.BackgroundImage = Nothing
        Me.TextBox窄DTMF幅度.Font = Nothing
        Me.TextBox窄DTMF幅度.Name = "TextBox窄DTMF幅度"
        '
        'Label50
        '
        Me.Label50.AccessibleDescription = Nothing
        Me.Label50.AccessibleName = Nothing
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Font = Nothing
        Me.Label50.Name = "Label50"
        '
        'TextBox窄DCS频偏
        '
        Me.TextBox窄DCS频偏.AccessibleDescription = Nothing
        Me.TextBox窄DCS频偏.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox窄DCS频偏, "TextBox窄DCS频偏")
        Me.TextBox窄DCS频偏.BackgroundImage = Nothing
        Me.TextBox窄DCS频偏.Font = Nothing
        Me.TextBox窄DCS频偏.Name = "TextBox窄DCS频偏"
        '
        'Label51
        '
        Me.Label51.AccessibleDescription = Nothing
        Me.Label51.AccessibleName = Nothing
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Font = Nothing
        Me.Label51.Name = "Label51"
        '
        'TextBox窄CTC频偏
        '
        Me.TextBox窄CTC频偏.AccessibleDescription = Nothing
        Me.TextBox窄CTC频偏.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox窄CTC频偏, "TextBox窄CTC频偏")
        Me.TextBox窄CTC频偏.BackgroundImage = Nothing
        Me.TextBox窄CTC频偏.Font = Nothing
        Me.TextBox窄CTC频偏.Name = "TextBox窄CTC频偏"
        '
        'Label52
        '
        Me.Label52.AccessibleDescription = Nothing
        Me.Label52.AccessibleName = Nothing
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Font = Nothing
        Me.Label52.Name = "Label52"
        '
        'TextBox窄频偏
        '
        Me.TextBox窄频偏.AccessibleDescription = Nothing
        Me.TextBox窄频偏.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox窄频偏, "TextBox窄频偏")
        Me.TextBox窄频偏.BackgroundImage = Nothing
        Me.TextBox窄频偏.Font = Nothing
        Me.TextBox窄频偏.Name = "TextBox窄频偏"
        '
        'Label53
        '
        Me.Label53.AccessibleDescription = Nothing
        Me.Label53.AccessibleName = Nothing
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.Font = Nothing
        Me.Label53.Name = "Label53"
        '
        'GroupBox6
        '
        Me.GroupBox6.AccessibleDescription = Nothing
        Me.GroupBox6.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.BackgroundImage = Nothing
        Me.GroupBox6.Controls.Add(Me.TextBox窄带关闭阀值)
        Me.GroupBox6.Controls.Add(Me.Label71)
        Me.GroupBox6.Controls.Add(Me.TextBox窄带开启阀值)
        Me.GroupBox6.Controls.Add(Me.TextBox宽带关闭阀值)
        Me.GroupBox6.Controls.Add(Me.Label68)
        Me.GroupBox6.Controls.Add(Me.Label69)
        Me.GroupBox6.Controls.Add(Me.TextBoxVOX关闭阀值)
        Me.GroupBox6.Controls.Add(Me.TextBox宽带噪声开启阀值)
        Me.GroupBox6.Controls.Add(Me.Label70)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.TextBox发射最高电压)
        Me.GroupBox6.Controls.Add(Me.Label58)
        Me.GroupBox6.Controls.Add(Me.TextBox晶体偏差)
        Me.GroupBox6.Controls.Add(Me.Label59)
        Me.GroupBox6.Controls.Add(Me.TextBox发射2级)
        Me.GroupBox6.Controls.Add(Me.TextBox发射1级)
        Me.GroupBox6.Controls.Add(Me.TextBox发射低压)
        Me.GroupBox6.Controls.Add(Me.TextBox待机2级)
        Me.GroupBox6.Controls.Add(Me.Label60)
        Me.GroupBox6.Controls.Add(Me.TextBox待机1级)
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Controls.Add(Me.TextBox待机低压)
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.TextBox调试VOX等级9级)
        Me.GroupBox6.Controls.Add(Me.TextBox调试VOX等级1级)
        Me.GroupBox6.Controls.Add(Me.Label63)
        Me.GroupBox6.Controls.Add(Me.TextBox调试静噪等级9级)
        Me.GroupBox6.Controls.Add(Me.Label调试静噪等级9级)
        Me.GroupBox6.Controls.Add(Me.TextBox调试静噪等级1级)
        Me.GroupBox6.Controls.Add(Me.Label调试静噪等级1级)
        Me.GroupBox6.Controls.Add(Me.Label调试静噪等级)
        Me.GroupBox6.Font = Nothing
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'TextBox窄带关闭阀值
        '
        Me.TextBox窄带关闭阀值.AccessibleDescription = Nothing
        Me.TextBox窄带关闭阀值.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox窄带关闭阀值, "TextBox窄带关闭阀值")
        Me.TextBox窄带关闭阀值.BackgroundImage = Nothing
        Me.TextBox窄带关闭阀值.Font = Nothing
        Me.TextBox窄带关闭阀值.Name = "TextBox窄带关闭阀值"
        '
        'Label71
        '
        Me.Label71.AccessibleDescription = Nothing
        Me.Label71.AccessibleName = Nothing
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.Font = Nothing
        Me.Label71.Name = "Label71"
        '
        'TextBox窄带开启阀值
        '
        Me.TextBox窄带开启阀值.AccessibleDescription = Nothing
        Me.TextBox窄带开启阀值.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox窄带开启阀值, "TextBox窄带开启阀值")
        Me.TextBox窄带开启阀值.BackgroundImage = Nothing
        Me.TextBox窄带开启阀值.Font = Nothing
        Me.TextBox窄带开启阀值.Name = "TextBox窄带开启阀值"
        '
        'TextBox宽带关闭阀值
        '
        Me.TextBox宽带关闭阀值.AccessibleDescription = Nothing
        Me.TextBox宽带关闭阀值.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox宽带关闭阀值, "TextBox宽带关闭阀值")
        Me.TextBox宽带关闭阀值.BackgroundImage = Nothing
        Me.TextBox宽带关闭阀值.Font = Nothing
        Me.TextBox宽带关闭阀值.Name = "TextBox宽带关闭阀值"
        '
        'Label68
        '
        Me.Label68.AccessibleDescription = Nothing
        Me.Label68.AccessibleName = Nothing
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.Font = Nothing
        Me.Label68.Name = "Label68"
        '
        'Label69
        '
        Me.Label69.AccessibleDescription = Nothing
        Me.Label69.AccessibleName = Nothing
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.Font = Nothing
        Me.Label69.Name = "Label69"
        '
        'TextBoxVOX关闭阀值
        '
        Me.TextBoxVOX关闭阀值.AccessibleDescription = Nothing
        Me.TextBoxVOX关闭阀值.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxVOX关闭阀值, "TextBoxVOX关闭阀值")
        Me.TextBoxVOX关闭阀值.BackgroundImage = Nothing
        Me.TextBoxVOX关闭阀值.Font = Nothing
        Me.TextBoxVOX关闭阀值.Name = "TextBoxVOX关闭阀值"
        '
        'TextBox宽带噪声开启阀值
        '
        Me.TextBox宽带噪声开启阀值.AccessibleDescription = Nothing
        Me.TextBox宽带噪声开启阀值.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox宽带噪声开启阀值, "TextBox宽带噪声开启阀值")
        Me.TextBox宽带噪声开启阀值.BackgroundImage = Nothing
        Me.TextBox宽带噪声开启阀值.Font = Nothing
        Me.TextBox宽带噪声开启阀值.Name = "TextBox宽带噪声开启阀值"
        '
        'Label70
        '
        Me.Label70.AccessibleDescription = Nothing
        Me.Label70.AccessibleName = Nothing
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.Font = Nothing
        Me.Label70.Name = "Label70"
        '
        'Label56
        '
        Me.Label56.AccessibleDescription = Nothing
        Me.Label56.AccessibleName = Nothing
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Font = Nothing
        Me.Label56.Name = "Label56"
        '
        'Label57
        '
        Me.Label57.AccessibleDescription = Nothing
        Me.Label57.AccessibleName = Nothing
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Font = Nothing
        Me.Label57.Name = "Label57"
        '
        'TextBox发射最高电压
        '
        Me.TextBox发射最高电压.AccessibleDescription = Nothing
        Me.TextBox发射最高电压.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox发射最高电压, "TextBox发射最高电压")
        Me.TextBox发射最高电压.BackgroundImage = Nothing
        Me.TextBox发射最高电压.Font = Nothing
        Me.TextBox发射最高电压.Name = "TextBox发射最高电压"
        '
        'Label58
        '
        Me.Label58.AccessibleDescription = Nothing
        Me.Label58.AccessibleName = Nothing
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Font = Nothing
        Me.Label58.Name = "Label58"
        '
        'TextBox晶体偏差
        '
        Me.TextBox晶体偏差.AccessibleDescription = Nothing
        Me.TextBox晶体偏差.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox晶体偏差, "TextBox晶体偏差")
        Me.TextBox晶体偏差.BackgroundImage = Nothing
        Me.TextBox晶体偏差.Font = Nothing
        Me.TextBox晶体偏差.Name = "TextBox晶体偏差"
        '
        'Label59
        '
        Me.Label59.AccessibleDescription = Nothing
        Me.Label59.AccessibleName = Nothing
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.Font = Nothing
        Me.Label59.Name = "Label59"
        '
        'TextBox发射2级
        '
        Me.TextBox发射2级.AccessibleDescription = Nothing
        Me.TextBox发射2级.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox发射2级, "TextBox发射2级")
        Me.TextBox发射2级.BackgroundImage = Nothing
        Me.TextBox发射2级.Font = Nothing
        Me.TextBox发射2级.Name = "TextBox发射2级"
        '
        'TextBox发射1级
        '
        Me.TextBox发射1级.AccessibleDescription = Nothing
        Me.TextBox发射1级.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox发射1级, "TextBox发射1级")
        Me.TextBox发射1级.BackgroundImage = Nothing
        Me.TextBox发射1级.Font = Nothing
        Me.TextBox发射1级.Name = "TextBox发射1级"
        '
        'TextBox发射低压
        '
        Me.TextBox发射低压.AccessibleDescription = Nothing
        Me.TextBox发射低压.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox发射低压, "TextBox发射低压")
        Me.TextBox发射低压.BackgroundImage = Nothing
        Me.TextBox发射低压.Font = Nothing
        Me.TextBox发射低压.Name = "TextBox发射低压"
        '
        'TextBox待机2级
        '
        Me.TextBox待机2级.AccessibleDescription = Nothing
        Me.TextBox待机2级.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox待机2级, "TextBox待机2级")
        Me.TextBox待机2级.BackgroundImage = Nothing
        Me.TextBox待机2级.Font = Nothing
        Me.TextBox待机2级.Name = "TextBox待机2级"
        '
        'Label60
        '
        Me.Label60.AccessibleDescription = Nothing
        Me.Label60.AccessibleName = Nothing
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.Font = Nothing
        Me.Label60.Name = "Label60"
        '
        'TextBox待机1级
        '
        Me.TextBox待机1级.AccessibleDescription = Nothing
        Me.TextBox待机1级.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox待机1级, "TextBox待机1级")
        Me.TextBox待机1级.BackgroundImage = Nothing
        Me.TextBox待机1级.Font = Nothing
        Me.TextBox待机1级.Name = "TextBox待机1级"
        '
        'Label61
        '
        Me.Label61.AccessibleDescription = Nothing
        Me.Label61.AccessibleName = Nothing
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.Font = Nothing
        Me.Label61.Name = "Label61"
        '
        'TextBox待机低压
        '
        Me.TextBox待机低压.AccessibleDescription = Nothing
        Me.TextBox待机低压.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox待机低压, "TextBox待机低压")
        Me.TextBox待机低压.BackgroundImage = Nothing
        Me.TextBox待机低压.Font = Nothing
        Me.TextBox待机低压.Name = "TextBox待机低压"
        '
        'Label62
        '
        Me.Label62.AccessibleDescription = Nothing
        Me.Label62.AccessibleName = Nothing
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.Font = Nothing
        Me.Label62.Name = "Label62"
        '
        'TextBox调试VOX等级9级
        '
        Me.TextBox调试VOX等级9级.AccessibleDescription = Nothing
        Me.TextBox调试VOX等级9级.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox调试VOX等级9级, "TextBox调试VOX等级9级")
        Me.TextBox调试VOX等级9级.BackgroundImage = Nothing
        Me.TextBox调试VOX等级9级.Font = Nothing
        Me.TextBox调试VOX等级9级.Name = "TextBox调试VOX等级9级"
        '
        'TextBox调试VOX等级1级
        '
        Me.TextBox调试VOX等级1级.AccessibleDescription = Nothing
        Me.TextBox调试VOX等级1级.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox调试VOX等级1级, "TextBox调试VOX等级1级")
        Me.TextBox调试VOX等级1级.BackgroundImage = Nothing
        Me.TextBox调试VOX等级1级.Font = Nothing
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
