' Declares the controls and components of one Windows Forms window as Friend WithEvents fields.
' These include a menu bar and tool bar, a serial port with a port-selection combo box inside a
' menu, a timer, open and save file dialogs and a status label. They also include tab pages
' holding a channel grid, setting combo boxes, calibration and threshold text boxes and password
' fields. Because each field is WithEvents, a method in the class with a Handles clause naming it
' is attached to whatever instance the field currently holds.
Imports System.Threading
Imports System.Drawing.Color
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the assembly reach these controls directly. WithEvents moves
    ''' Handles-clause handlers to a new object when the field is reassigned, so a control kept only
    ''' in some other variable gets no handlers.
    ''' </summary>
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
    ''' <summary>
    ''' This is a combo box hosted inside a menu, not a clickable item, so it raises
    ''' SelectedIndexChanged and TextChanged rather than Click.
    ''' </summary>
    Friend WithEvents COMToolStripMenuItem As System.Windows.Forms.ToolStripComboBox
    ''' <summary>
    ''' SerialPort raises DataReceived, ErrorReceived and PinChanged on a thread-pool thread, not
    ''' the UI thread. Any handler bound through this field must go through Invoke or BeginInvoke
    ''' before touching a control declared here.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel端口 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Both dialogs return DialogResult.OK only when the user confirms, and FileName is meaningful
    ''' only in that case.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' A Windows.Forms.Timer raises Tick on the UI thread through the message loop. Its handler may
    ''' touch controls directly, but the window stays unresponsive while that handler runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Though named as labels, both fields are typed ToolStripButton, so they raise Click and
    ''' behave as buttons.
    ''' </summary>
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox密码 As System.Windows.Forms.TextBox
    Friend WithEvents Label密码 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox差频方向 As System.Windows.Forms.ComboBox
    Friend WithEvents Label差频方向 As System.Windows.Forms.Label
    Friend WithEvents Label差频值 As System.Windows.Forms.Label
    Friend WithEvents TextBox差频值 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox扫描添加 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBox繁忙禁发 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox发射功率 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboBox宽窄带 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBox亚音频编码 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox亚音频解码 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label调试静噪等级9级 As System.Windows.Forms.Label
    Friend WithEvents TextBox调试静噪等级1级 As System.Windows.Forms.TextBox
    Friend WithEvents Label调试静噪等级1级 As System.Windows.Forms.Label
    Friend WithEvents Label调试静噪等级 As System.Windows.Forms.Label
    ''' <summary>
    ''' By their names, the nine text boxes below pair three frequencies (TextBox低频率, TextBox中频率,
    ''' TextBox高频率) with three power levels. For example, TextBox中频率高功率 is the middle frequency at
    ''' high power. All are plain text, so values must be parsed wherever they are read.
    ''' </summary>
    Friend WithEvents GroupBox功率调试 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox高频率低功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox高频率中功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox高频率高功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox高频率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox中频率低功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox中频率中功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox中频率高功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox中频率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox低频率低功率 As System.Windows.Forms.TextBox
    Friend WithEvents Label低功率 As System.Windows.Forms.Label
    Friend WithEvents TextBox低频率中功率 As System.Windows.Forms.TextBox
    Friend WithEvents Label中功率 As System.Windows.Forms.Label
    Friend WithEvents TextBox低频率高功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox低频率 As System.Windows.Forms.TextBox
    Friend WithEvents Label高功率 As System.Windows.Forms.Label
    Friend WithEvents Label功率调整频率 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox写频密码 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox确认新密码 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TextBox显示写频密码 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Button密码修改 As System.Windows.Forms.Button
    Friend WithEvents Button读密码 As System.Windows.Forms.Button
    ''' <summary>
    ''' The two text columns accept any string, so frequencies need parsing and checking when read.
    ''' The combo box columns that follow raise the grid's DataError event for any cell value not in
    ''' their Items list, so loaded values must match an item exactly.
    ''' </summary>
    Friend WithEvents Column接收频率 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column发射频率 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column亚音频解码 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column亚音频编码 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column发射功率 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column宽窄带 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column繁忙禁发 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column扫描添加 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column倒频 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ColumnDTMF As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column信道别名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBox背光灯模式 As System.Windows.Forms.ComboBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    ''' <summary>
    ''' The open and close threshold boxes for each band are free text, and no type or control here
    ''' keeps an open value above or below its close value.
    ''' </summary>
    Friend WithEvents TextBox宽带关闭阀值 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TextBox宽带噪声开启阀值 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBox窄带关闭阀值 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox窄带开启阀值 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The minimum and maximum bounds of the frequency range are separate text boxes, and nothing
    ''' in their declaration keeps the minimum at or below the maximum.
    ''' </summary>
    Friend WithEvents TextBoxMinFreqRang As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMaxFreqRang As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label

End Class
