' Saves and restores the whole editor state as a plain text file with one value per line, and runs
' the start, framing, addressing and shutdown of a serial-port block transfer. WriteLine_Text and
' ReadLine_Text walk the same fixed sequence: header settings, then CHSUM channel records of 11
' lines each, then the trailing device settings, so the line order in one must always match the
' other. The names "信道表" and "语言" map to files beside the executable, and "语言" holds only the
' Language line. RSR232_Start opens the port, resets the shared transfer state and sends the start
' byte. Get_RSR232_Address then advances page and address block by block until F_RSR232_End is
' set, and RSR232_Exit or RSR232_OverTime_Exit tear the transfer down.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.IO
Imports System.IO.File


Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    '电脑自保存信道表和其它设备信息
    Public Sub ReadLine_Text(ByVal File_Name As String) '读取保存的设备信息
        Dim Channel_Index As Integer = 0 '信道索引
        Dim Default_Add As Boolean = False '默认已经添加

        Dim Config_File As StreamReader
        ' Only the two exact names "信道表" and "语言" resolve against Application.StartupPath; any
        ' other string is opened as a path of its own.
        If File_Name = "信道表" Then
            Config_File = File.OpenText(Application.StartupPath & "\信道表")
        ElseIf File_Name = "语言" Then
            Config_File = File.OpenText(Application.StartupPath & "\语言")
        Else
            Config_File = New StreamReader(File_Name)
        End If
        ' The language file holds a single line, read into the shared Language field that
        ' RSR232_Start uses to pick its message text.
        If File_Name = "语言" Then
            Language = Config_File.ReadLine '语言选择
            Config_File.Close()
        Else
            ' This Try has only a Finally, so a read or conversion error in the header or channel
            ' section still reaches the caller, but the reader is closed first.
            Try
            TextBox接收频率.Text = Config_File.ReadLine '接收带信息
            TextBox发射频率.Text = Config_File.ReadLine '发射频率

            ComboBox亚音频解码.Text = Config_File.ReadLine '亚音频

            ComboBox亚音频编码.Text = Config_File.ReadLine '亚音频

            ' With Option Strict Off the line's text is converted to an Integer index, so "2"
            ' selects the third item. WriteLine_Text stores SelectedIndex, so the value
            ' round-trips. A stored -1 clears the selection, and an index past the list throws.
            ComboBox繁忙禁发.SelectedIndex = Config_File.ReadLine '繁忙禁发

            ComboBox宽窄带.SelectedIndex = Config_File.ReadLine '宽窄带

            ComboBox扫描添加.SelectedIndex = Config_File.ReadLine '扫描添加
            ComboBox发射功率.SelectedIndex = Config_File.ReadLine '发射功率
            ComboBoxDTMF.SelectedIndex = Config_File.ReadLine 'DTMF
            ComboBox倒频.SelectedIndex = Config_File.ReadLine '倒频

            ComboBox差频方向.SelectedIndex = Config_File.ReadLine '反向
            TextBox差频值.Text = Config_File.ReadLine '差频值

            ' Each channel always takes exactly 11 lines: receive, transmit, decode, encode, six
            ' list positions and the alias. This holds even for empty channels, so every later
            ' line stays at a fixed position.
            For Channel_Index = 0 To (CHSUM - 1) '遍历所有信道
                Default_Add = False '开始是没有添加默认信道
                DataGridView1.Item("Column接收频率", Channel_Index).Value = Config_File.ReadLine '接收频率id为00的
                DataGridView1.Item("Column发射频率", Channel_Index).Value = Config_File.ReadLine '发射频率id为01的
                ' A channel counts as empty only when both frequency cells are empty.
                ' WriteLine_Text writes 11 blank lines for such a channel, so the remaining 9 are
                ' taken here as they are, with no list lookup.
                If "" = DataGridView1.Item("Column接收频率", Channel_Index).Value AndAlso "" = DataGridView1.Item("Column发射频率", Channel_Index).Value Then
                    Default_Add = True
                End If
                If Default_Add = True Then
                    DataGridView1.Item("Column亚音频解码", Channel_Index).Value = Config_File.ReadLine '解码
                    DataGridView1.Item("Column亚音频编码", Channel_Index).Value = Config_File.ReadLine '编码
                    DataGridView1.Item("Column繁忙禁发", Channel_Index).Value = Config_File.ReadLine '繁忙禁发
                    DataGridView1.Item("Column宽窄带", Channel_Index).Value = Config_File.ReadLine '宽窄带
                    DataGridView1.Item("Column扫描添加", Channel_Index).Value = Config_File.ReadLine '扫描
                    DataGridView1.Item("Column发射功率", Channel_Index).Value = Config_File.ReadLine '发射功率
                    DataGridView1.Item("ColumnDTMF", Channel_Index).Value = Config_File.ReadLine 'DTMF
                    DataGridView1.Item("Column倒频", Channel_Index).Value = Config_File.ReadLine '倒频
                    DataGridView1.Item("Column信道别名", Channel_Index).Value = Config_File.ReadLine '信道名
                Else
                    DataGridView1.Item("Column亚音频解码", Channel_Index).Value = Config_File.ReadLine
                    ' A tone value not yet in the column's drop-down is added, so the cell value
                    ' is one of its column's items. The Contains test keeps each value listed once
                    ' even when many channels share it.
                    If Column亚音频解码.Items.Contains(DataGridView1.Item("Column亚音频解码", Channel_Index).Value) = True Then

                    Else
                        Column亚音频解码.Items.Add(DataGridView1.Item("Column亚音频解码", Channel_Index).Value)
                    End If

                    DataGridView1.Item("Column亚音频编码", Channel_Index).Value = Config_File.ReadLine
                    If Column亚音频编码.Items.Contains(DataGridView1.Item("Column亚音频编码", Channel_Index).Value) = True Then

                    Else
                        Column亚音频编码.Items.Add(DataGridView1.Item("Column亚音频编码", Channel_Index).Value)
                    End If

                    ' List columns are stored as the item's position in the column's Items, so "1"
                    ' picks the second item; the text from the file becomes an index under Option
                    ' Strict Off, and -1 (a cell that held no listed item) gives an empty cell.
                    DataGridView1.Item("Column繁忙禁发", Channel_Index).Value = Get_Item(Column繁忙禁发.Items, Config_File.ReadLine) '繁忙禁发
                    DataGridView1.Item("Column宽窄带", Channel_Index).Value = Get_Item(Column宽窄带.Items, Config_File.ReadLine) '宽窄带
                    DataGridView1.Item("Column扫描添加", Channel_Index).Value = Get_Item(Column扫描添加.Items, Config_File.ReadLine) '扫描
                    DataGridView1.Item("Column发射功率", Channel_Index).Value = Get_Item(Column发射功率.Items, Config_File.ReadLine) '发射功率
                    DataGridView1.Item("ColumnDTMF", Channel_Index).Value = Get_Item(ColumnDTMF.Items, Config_File.ReadLine) 'DTMF
                    DataGridView1.Item("Column倒频", Channel_Index).Value = Get_Item(Column倒频.Items, Config_File.ReadLine) '倒频
                    DataGridView1.Item("Column信道别名", Channel_Index).Value = Config_File.ReadLine '信道名
                End If
            Next Channel_Index
            ' If a later setting line is missing or cannot be converted, the exception is
            ' swallowed here: settings already read keep their new values, the rest keep their old
            ' ones. The file is closed below whatever is thrown.
            Try
                ComboBox自动关机.SelectedIndex = Config_File.ReadLine '自动关机
                ComboBox静噪等级.SelectedIndex = Config_File.ReadLine '静噪等级
                ComboBox声控增益.SelectedIndex = Config_File.ReadLine '声控增益
                ComboBox超时禁发.SelectedIndex = Config_File.ReadLine '超时禁发

                ComboBox声控延时.SelectedIndex = Config_File.ReadLine '声控延迟

                ComboBox优先信道.SelectedIndex = Config_File.ReadLine '优先信道

                ComboBox消除尾音.SelectedIndex = Config_File.ReadLine '消除尾音

                ComboBoxPTTID发射.SelectedIndex = Config_File.ReadLine 'PTTID传输

                ' WriteLine_Text writes Checked as Boolean text ("True"/"False"), which is
                ' converted back to Boolean here.
                CheckBox侧音.Checked = Config_File.ReadLine '侧音
                CheckBox按键音.Checked = Config_File.ReadLine '按键音
                CheckBox省电.Checked = Config_File.ReadLine '省电

                ComboBox紧急呼叫开关.SelectedIndex = Config_File.ReadLine '紧急呼叫

                ComboBox扫描模式.SelectedIndex = Config_File.ReadLine '扫描模式

                CheckBox收音机自动切换.Checked = Config_File.ReadLine '收音机自动切换

                ComboBox键盘锁.SelectedIndex = Config_File.ReadLine '键盘锁

                CheckBox显示信道别名.Checked = Config_File.ReadLine '显示信道别名

                CheckBox显示PTTID.Checked = Config_File.ReadLine '显示PTTID
                CheckBox键锁定.Checked = Config_File.ReadLine '键锁定

                CheckBox扩频.Checked = Config_File.ReadLine '扩频
                ComboBox背光灯.SelectedIndex = Config_File.ReadLine '背光灯

                ComboBox工作模式.SelectedIndex = Config_File.ReadLine '工作模式

                ComboBox背光灯模式.SelectedIndex = Config_File.ReadLine '背光灯模式

                CheckBox启用收音机.Checked = Config_File.ReadLine '启用收音机

                ComboBoxCall铃.SelectedIndex = Config_File.ReadLine 'CALL铃

                ComboBox发射结束音.SelectedIndex = Config_File.ReadLine '发射结束音

                ComboBox紧急信道.SelectedIndex = Config_File.ReadLine '紧急信道

                ComboBox步进频率.SelectedIndex = Config_File.ReadLine '步进频率

                ComboBox预载波时间.SelectedIndex = Config_File.ReadLine '预载波时间

                ComboBox首位DTMF码延时.SelectedIndex = Config_File.ReadLine '首位DTMF码延时

                ComboBox特殊码延时.SelectedIndex = Config_File.ReadLine '特殊码延时

                ComboBox数码间隔时间.SelectedIndex = Config_File.ReadLine '数码间隔时间

                ComboBox数码延时时间.SelectedIndex = Config_File.ReadLine '数码延时时间

                ' The second power-on text line is stored before the first. WriteLine_Text uses
                ' the same order, so both must change together.
                TextBox开机显示2.Text = Config_File.ReadLine '开机显示
                TextBox开机显示1.Text = Config_File.ReadLine '开机显示

                TextBoxPTTID.Text = Config_File.ReadLine 'PTTID

                TextBox电子串号.Text = Config_File.ReadLine '电子串号
                TextBoxMaxFreqRang.Text = Config_File.ReadLine
                TextBoxMinFreqRang.Text = Config_File.ReadLine

                TextBox显示写频密码.Text = Config_File.ReadLine '密码

                TextBox待机低压.Text = Config_File.ReadLine '电池电压待机状态低压

                TextBox待机1级.Text = Config_File.ReadLine '电池电压待机状态1格电
                TextBox待机2级.Text = Config_File.ReadLine '电池电压待机状态2格电
                TextBox发射低压.Text = Config_File.ReadLine '电池电压发射状态下低压

                TextBox发射1级.Text = Config_File.ReadLine '电池电压发射状态下1格电
                TextBox发射2级.Text = Config_File.ReadLine '电池电压发射状态下2格电
                TextBox发射最高电压.Text = Config_File.ReadLine '电池电压发射状态下发射最高电压

                TextBox低频率.Text = Config_File.ReadLine '发射功率DAC低频率
                TextBox中频率.Text = Config_File.ReadLine '发射功率DAC中频率
                TextBox高频率.Text = Config_File.ReadLine '发射功率DAC高频率

                TextBox低频率高功率.Text = Config_File.ReadLine '发射功率DAC低频率高功率
                TextBox中频率高功率.Text = Config_File.ReadLine '发射功率DAC中频率高功率
                TextBox高频率高功率.Text = Config_File.ReadLine '发射功率DAC高频率高功率
                TextBox低频率中功率.Text = Config_File.ReadLine '发射功率DAC低频率中功率
                TextBox中频率中功率.Text = Config_File.ReadLine '发射功率DAC中频率中功率
                TextBox高频率中功率.Text = Config_File.ReadLine '发射功率DAC高频率中功率
                TextBox低频率低功率.Text = Config_File.ReadLine '发射功率DAC低频率低功率
                TextBox中频率低功率.Text = Config_File.ReadLine '发射功率DAC中频率低功率
                TextBox高频率低功率.Text = Config_File.ReadLine '发射功率DAC高频率低功率

                TextBox晶体偏差.Text = Config_File.ReadLine '晶体偏差

                TextBox调试静噪等级1级.Text = Config_File.ReadLine '调试静噪等级1级

                TextBox调试静噪等级9级.Text = Config_File.ReadLine '调试静噪等级9级

                TextBox宽带噪声开启阀值.Text = Config_File.ReadLine '宽带噪声开启阀值

                TextBox宽带关闭阀值.Text = Config_File.ReadLine '宽带噪声关闭阀值

                TextBox窄带开启阀值.Text = Config_File.ReadLine '窄带噪声开启阀值

                TextBox窄带关闭阀值.Text = Config_File.ReadLine '窄带噪声关闭阀值

                TextBox调试VOX等级1级.Text = Config_File.ReadLine '调试VOX等级1级
                TextBox调试VOX等级9级.Text = Config_File.ReadLine '调试VOX等级9级
                TextBoxVOX关闭阀值.Text = Config_File.ReadLine 'VOX关闭阀值

                TextBox宽频偏.Text = Config_File.ReadLine '宽带频偏
                TextBox宽CTC频偏.Text = Config_File.ReadLine '宽带CTC频偏
                TextBox宽DCS频偏.Text = Config_File.ReadLine '宽带DCS频偏
                TextBox宽DTMF幅度.Text = Config_File.ReadLine '宽带DTMF幅度
                TextBox宽1750幅度.Text = Config_File.ReadLine '宽带1750幅度
                TextBox宽4095MHZ频偏.Text = Config_File.ReadLine '宽带4095MHZ频偏
                TextBox宽4550MHZ频偏.Text = Config_File.ReadLine '宽带4550MHZ频偏


                TextBox窄频偏.Text = Config_File.ReadLine '窄带频偏
                TextBox窄CTC频偏.Text = Config_File.ReadLine '窄带CTC频偏
                TextBox窄DCS频偏.Text = Config_File.ReadLine '窄带DCS频偏
                TextBox窄DTMF幅度.Text = Config_File.ReadLine '窄带DTMF幅度
                TextBox窄1750幅度.Text = Config_File.ReadLine '窄带1750幅度
                TextBox窄4095MHZ频偏.Text = Config_File.ReadLine '窄带4095MHZ频偏
                TextBox窄4550MHZ频偏.Text = Config_File.ReadLine '窄带4550MHZ频偏

            Catch ex As Exception

            End Try
            Finally
                ' Runs however the sections above end, including after an exception leaves the
                ' channel loop.
                Config_File.Close()
            End Try
        End If
    End Sub
    ' The item at a saved list position; -1, saved for a cell that held no listed item, gives "".
    Function Get_Item(ByVal Items As DataGridViewComboBoxCell.ObjectCollection, ByVal Index As Integer) As Object
        If Index < 0 Then Return ""
        ' An index past the end of Items throws. In ReadLine_Text that ends the channel loop and
        ' passes through the outer Finally to the caller.
        Return Items(Index)
    End Function

    '电脑自动保存信道...
    Public Sub WriteLine_Text(ByVal File_Name As String) '保存设备信息
        Dim Channel_Index As Integer = 0 '信道索引
        Dim Default_Add As Boolean = False '默认已经添加
        Dim Config_File As StreamWriter
        ' Both kinds of writer replace any existing content of the file rather than appending to
        ' it.
        If File_Name = "信道表" Then
            Config_File = System.IO.File.CreateText(Application.StartupPath & "\信道表")
        ElseIf File_Name = "语言" Then
            Config_File = System.IO.File.CreateText(Application.StartupPath & "\语言")
        Else
            Config_File = New StreamWriter(File_Name)
        End If
        ' The language file gets just the one line, matching what ReadLine_Text reads back.
        If File_Name = "语言" Then
            Config_File.WriteLine(Language)
            Config_File.Close()
        Else
            ' There is no Catch, so a failing write propagates to the caller, while the Finally
            ' still closes the writer.
            Try

            Config_File.WriteLine(TextBox接收频率.Text)
            Config_File.WriteLine(TextBox发射频率.Text)

            Config_File.WriteLine(ComboBox亚音频解码.Text)

            Config_File.WriteLine(ComboBox亚音频编码.Text)

            ' The list selection is written as a number, and -1 when nothing is selected, which
            ' ReadLine_Text assigns straight back to SelectedIndex.
            Config_File.WriteLine(ComboBox繁忙禁发.SelectedIndex)

            Config_File.WriteLine(ComboBox宽窄带.SelectedIndex)

            Config_File.WriteLine(ComboBox扫描添加.SelectedIndex)
            Config_File.WriteLine(ComboBox发射功率.SelectedIndex)
            Config_File.WriteLine(ComboBoxDTMF.SelectedIndex)

            Config_File.WriteLine(ComboBox倒频.SelectedIndex)

            Config_File.WriteLine(ComboBox差频方向.SelectedIndex)
            Config_File.WriteLine(TextBox差频值.Text)
            For Channel_Index = 0 To (CHSUM - 1)
                Default_Add = False
                ' This is the same emptiness test as in ReadLine_Text. Both must agree, or every
                ' line after this channel is read one field off.
                If "" = DataGridView1.Item("Column接收频率", Channel_Index).Value AndAlso "" = DataGridView1.Item("Column发射频率", Channel_Index).Value Then
                    Default_Add = True
                End If
                If Default_Add = True Then
                    ' The 11 blank lines stand for the 2 frequencies plus the 9 other fields,
                    ' matching the reader's count for an empty channel.
                    Config_File.WriteLine("")
                    Config_File.WriteLine("")
                    Config_File.WriteLine("")
                    Config_File.WriteLine("")
                    Config_File.WriteLine("")
                    Config_File.WriteLine("")
                    Config_File.WriteLine("")
                    Config_File.WriteLine("")
                    Config_File.WriteLine("")
                    Config_File.WriteLine("")
                    Config_File.WriteLine("")
                Else
                    Config_File.WriteLine(DataGridView1.Item("Column接收频率", Channel_Index).Value)
                    Config_File.WriteLine(DataGridView1.Item("Column发射频率", Channel_Index).Value)
                    Config_File.WriteLine(DataGridView1.Item("Column亚音频解码", Channel_Index).Value)

                    Config_File.WriteLine(DataGridView1.Item("Column亚音频编码", Channel_Index).Value)

                    ' IndexOf gives the item's position, or -1 when the cell value is not among
                    ' the column's items (an empty cell, for example). Get_Item turns that -1 back
                    ' into "".
                    Config_File.WriteLine(Column繁忙禁发.Items.IndexOf(DataGridView1.Item("Column繁忙禁发", Channel_Index).Value)) '繁忙禁发
                    Config_File.WriteLine(Column宽窄带.Items.IndexOf(DataGridView1.Item("Column宽窄带", Channel_Index).Value)) '宽窄带

                    Config_File.WriteLine(Column扫描添加.Items.IndexOf(DataGridView1.Item("Column扫描添加", Channel_Index).Value)) '扫描添加
                    Config_File.WriteLine(Column发射功率.Items.IndexOf(DataGridView1.Item("Column发射功率", Channel_Index).Value))  '发射功率
                    Config_File.WriteLine(ColumnDTMF.Items.IndexOf(DataGridView1.Item("ColumnDTMF", Channel_Index).Value))   'DTMF

                    Config_File.WriteLine(Column倒频.Items.IndexOf(DataGridView1.Item("Column倒频", Channel_Index).Value)) '倒频

                    Config_File.WriteLine(DataGridView1.Item("Column信道别名", Channel_Index).Value) '信道别名

                End If
            Next Channel_Index
            ' From here to the end, the order must match the inner Try in ReadLine_Text line for
            ' line.
            Config_File.WriteLine(ComboBox自动关机.SelectedIndex)
            Config_File.WriteLine(ComboBox静噪等级.SelectedIndex)
            Config_File.WriteLine(ComboBox声控增益.SelectedIndex)
            Config_File.WriteLine(ComboBox超时禁发.SelectedIndex)
            Config_File.WriteLine(ComboBox声控延时.SelectedIndex)
            Config_File.WriteLine(ComboBox优先信道.SelectedIndex)
            Config_File.WriteLine(ComboBox消除尾音.SelectedIndex)
            Config_File.WriteLine(ComboBoxPTTID发射.SelectedIndex)
            Config_File.WriteLine(CheckBox侧音.Checked)
            Config_File.WriteLine(CheckBox按键音.Checked)
            Config_File.WriteLine(CheckBox省电.Checked)
            Config_File.WriteLine(ComboBox紧急呼叫开关.SelectedIndex)
            Config_File.WriteLine(ComboBox扫描模式.SelectedIndex)
            Config_File.WriteLine(CheckBox收音机自动切换.Checked)
            Config_File.WriteLine(ComboBox键盘锁.SelectedIndex)
            Config_File.WriteLine(CheckBox显示信道别名.Checked)
            Config_File.WriteLine(CheckBox显示PTTID.Checked)
            Config_File.WriteLine(CheckBox键锁定.Checked)
            Config_File.WriteLine(CheckBox扩频.Checked)
            Config_File.WriteLine(ComboBox背光灯.SelectedIndex)
            Config_File.WriteLine(ComboBox工作模式.SelectedIndex)
            Config_File.WriteLine(ComboBox背光灯模式.SelectedIndex)
            Config_File.WriteLine(CheckBox启用收音机.Checked)
            Config_File.WriteLine(ComboBoxCall铃.SelectedIndex)
            Config_File.WriteLine(ComboBox发射结束音.SelectedIndex)
            Config_File.WriteLine(ComboBox紧急信道.SelectedIndex)
            Config_File.WriteLine(ComboBox步进频率.SelectedIndex)
            Config_File.WriteLine(ComboBox预载波时间.SelectedIndex)
            Config_File.WriteLine(ComboBox首位DTMF码延时.SelectedIndex)
            Config_File.WriteLine(ComboBox特殊码延时.SelectedIndex)
            Config_File.WriteLine(ComboBox数码间隔时间.SelectedIndex)
            Config_File.WriteLine(ComboBox数码延时时间.SelectedIndex)
            Config_File.WriteLine(TextBox开机显示2.Text)
            Config_File.WriteLine(TextBox开机显示1.Text)
            Config_File.WriteLine(TextBoxPTTID.Text)

            Config_File.WriteLine(TextBox电子串号.Text)

            Config_File.WriteLine(TextBoxMaxFreqRang.Text)

            Config_File.WriteLine(TextBoxMinFreqRang.Text)

            Config_File.WriteLine(TextBox显示写频密码.Text)

            Config_File.WriteLine(TextBox待机低压.Text)

            Config_File.WriteLine(TextBox待机1级.Text)
            Config_File.WriteLine(TextBox待机2级.Text)
            Config_File.WriteLine(TextBox发射低压.Text)

            Config_File.WriteLine(TextBox发射1级.Text)
            Config_File.WriteLine(TextBox发射2级.Text)
            Config_File.WriteLine(TextBox发射最高电压.Text)

            Config_File.WriteLine(TextBox低频率.Text)
            Config_File.WriteLine(TextBox中频率.Text)
            Config_File.WriteLine(TextBox高频率.Text)

            Config_File.WriteLine(TextBox低频率高功率.Text)
            Config_File.WriteLine(TextBox中频率高功率.Text)
            Config_File.WriteLine(TextBox高频率高功率.Text)
            Config_File.WriteLine(TextBox低频率中功率.Text)
            Config_File.WriteLine(TextBox中频率中功率.Text)
            Config_File.WriteLine(TextBox高频率中功率.Text)
            Config_File.WriteLine(TextBox低频率低功率.Text)
            Config_File.WriteLine(TextBox中频率低功率.Text)
            Config_File.WriteLine(TextBox高频率低功率.Text)

            Config_File.WriteLine(TextBox晶体偏差.Text)

            Config_File.WriteLine(TextBox调试静噪等级1级.Text)

            Config_File.WriteLine(TextBox调试静噪等级9级.Text)

            Config_File.WriteLine(TextBox宽带噪声开启阀值.Text)

            Config_File.WriteLine(TextBox宽带关闭阀值.Text)

            Config_File.WriteLine(TextBox窄带开启阀值.Text)

            Config_File.WriteLine(TextBox窄带关闭阀值.Text)

            Config_File.WriteLine(TextBox调试VOX等级1级.Text)
            Config_File.WriteLine(TextBox调试VOX等级9级.Text)
            Config_File.WriteLine(TextBoxVOX关闭阀值.Text)

            Config_File.WriteLine(TextBox宽频偏.Text)
            Config_File.WriteLine(TextBox宽CTC频偏.Text)
            Config_File.WriteLine(TextBox宽DCS频偏.Text)
            Config_File.WriteLine(TextBox宽DTMF幅度.Text)
            Config_File.WriteLine(TextBox宽1750幅度.Text)
            Config_File.WriteLine(TextBox宽4095MHZ频偏.Text)
            Config_File.WriteLine(TextBox宽4550MHZ频偏.Text)


            Config_File.WriteLine(TextBox窄频偏.Text)
            Config_File.WriteLine(TextBox窄CTC频偏.Text)
            Config_File.WriteLine(TextBox窄DCS频偏.Text)
            Config_File.WriteLine(TextBox窄DTMF幅度.Text)
            Config_File.WriteLine(TextBox窄1750幅度.Text)
            Config_File.WriteLine(TextBox窄4095MHZ频偏.Text)
            Config_File.WriteLine(TextBox窄4550MHZ频偏.Text)

            Finally
                Config_File.Close()
            End Try
        End If
    End Sub
    '串口处理函数
    Public Sub RSR232_Start(ByVal com As Byte, ByVal page As Byte, ByVal add As Byte) '串口启动
        ' The flag is cleared first so callers can check it after return. It ends True only when
        ' Open threw.
        F_COM_OpenFailed = False
        Try
            If SerialPort1.IsOpen = False Then
                SerialPort1.Open()
            End If
        Catch ex As Exception
            ' Only "en" and "zh-CHS" show a message; for any other Language value, the failure
            ' shows nothing apart from the flag. Style 48 is the exclamation icon.
            Select Case Language
                Case "en"
                    MsgBox("Can not open serial port, check whether the port is occupied by other programs!!!", 48 + 0 + 0, Type)
                Case "zh-CHS"
                    MsgBox("无法打开串口,请检查端口是否被其它程序占用!!!", 48 + 0 + 0, Type)
            End Select

            F_COM_OpenFailed = True
            Exit Sub
        End Try

        ' The lines below reset the shared transfer state before anything is sent. Timer1 is
        ' switched on here and switched off again by RSR232_Exit.
        F_RSR232_End = False '开始运行
        COM_Count = 0 '不发送脉冲
        Timer1.Enabled = True
        RSR232Time = C_UART_TIMEOUT '默认为300ms
        Time_Count = 0 '默认为0
        ' page and add together form one address with page as the high byte, and dividing by the
        ' block length gives a block number. For example, page 1 and add 32 with a length of 16
        ' give 288 / 16 = 18.
        ChannelNo = (page * 256 + add) / C_UART_RWDATALength  '通道编号计算公式
        JianDouValue = 0 '初始化按键数
        RSR232Com = com
        RSR232Page = page
        RSR232Add = add
        RSR232ByteJS = C_UART_RWDATALength
        RSR232Stact = 0 '从握手开始
        Rsr232Received_JS = 1 '读取接收的字节数

        ' Get_RSR232_Address increments DataTAB_Index before each table lookup, so after this
        ' reset its first table read is entry 1.
        DataTAB_Index = 0 '开始记录为0
        Rsr232ReceivedBuffe_Index = 0
        Get_Parrword() '获取密码
        ' The start byte goes out last, once all the state above is ready for the reply.
        UART_Send_COM_START() '发送脉冲
    End Sub
    Public Sub UART_Send_COM_START()
        ' With DiscardNull set, the port drops null bytes from incoming data.
        SerialPort1.DiscardNull = True
        Rsr232SendBuffe(0) = C_UART_COM_START '发送脉冲的速度,又高变低的速度为0XA3,又低变高为0XA5
        SerialPort1.Write(Rsr232SendBuffe, 0, 1) '发送的字节是什么，就发送对应的频率8-676: 如168.00000  11941176等
    End Sub
    ''' <summary>
    ''' RSR232_Exit leaves RSR232Com untouched, so after the reset it can still choose which prompt
    ''' form to close.
    ''' </summary>
    Public Sub RSR232_OverTime_Exit()
        RSR232_Exit()
        Select Case RSR232Com
            Case C_UART_COM_READDATA
                FormClose("读频提示框")
            Case C_UART_COM_WRITEDATA
                FormClose("写频提示框")
        End Select

    End Sub
    Public Sub RSR232_Exit() '串口退出
        Timer1.Enabled = False '关闭定时器
        F_RSR232_End = False
        RSR232Time = C_UART_TIMEOUT '默认为300ms
        Time_Count = 0 '默认为0
        RSR232Stact = 0
        RSR232Page = 0
        RSR232Add = 0
        Rsr232Received_JS = 1
        SerialPort1.DiscardNull = True
        If SerialPort1.IsOpen Then
            ' Sleep blocks the UI thread for half a second, and DoEvents then lets queued window
            ' messages run before Close. Both steps happen only when the port is open.
            System.Threading.Thread.Sleep(500)
            System.Windows.Forms.Application.DoEvents()
            SerialPort1.Close()
        End If

    End Sub
    ''' <summary>
    ''' This is the XOR of the first Index bytes, and with no As clause the result comes back as
    ''' Object. For example, bytes 0x12 and 0x34 give 0x26, and an Index of 0 gives 0.
    ''' </summary>
    Public Function Get_XOR(ByVal DataBuf() As Byte, ByVal Index As Integer)
        Dim Temp_Data As Byte = 0
        For Index1 = 0 To Index - 1
            Temp_Data = Temp_Data Xor DataBuf(Index1)
        Next
        Return Temp_Data
    End Function

    ''' <summary>
    ''' It builds and writes a six-byte frame: command byte, page, address, length 1, the single
    ''' data byte CloseCom, then a check byte.
    ''' </summary>
    Public Sub RSR232_SendCom(ByVal CloseCom As Byte)
        Rsr232SendBuffe(0) = C_UART_COM_CLOSE '读设置
        Rsr232SendBuffe(1) = RSR232Page '参数页
        Rsr232SendBuffe(2) = RSR232Add '参数起始地址
        Rsr232SendBuffe(3) = 1
        Rsr232SendBuffe(4) = CloseCom
        ' The check byte is the XOR of the five bytes before it, so the buffer must be filled in
        ' this order before the call.
        Rsr232SendBuffe(5) = Get_XOR(Rsr232SendBuffe, 5)
        SerialPort1.Write(Rsr232SendBuffe, 0, 6)
    End Sub
    ''' <summary>
    ''' The modes are checked in order: debug table, then password table, then the one-shot
    ''' serial-number jump, then sequential stepping. An earlier flag hides the later ones.
    ''' </summary>
    Public Sub Get_RSR232_Address() '获取每页地址
        Dim End_Address As Integer = 0
        Dim Address As Integer
        If F_Debugging = True Then
            DataTAB_Index = DataTAB_Index + 1
            If DataTAB_Index > UBound(Debug_I2CAddress_TAB) Then
                F_RSR232_End = True
            Else
                ' Each table entry is a full address split into high byte and low byte. For
                ' example, 560 gives page 2 and add 48.
                RSR232Page = Debug_I2CAddress_TAB(DataTAB_Index) \ 256
                RSR232Add = Debug_I2CAddress_TAB(DataTAB_Index) Mod 256
            End If
        ElseIf F_WriteParrword = True Or F_ReadParrword = True Then
            DataTAB_Index = DataTAB_Index + 1
            ' Past the last entry, only the end flag is set, and page and add keep the values of
            ' the final entry.
            If DataTAB_Index > UBound(Parrword_I2CAddress_TAB) Then
                F_RSR232_End = True
            Else
                RSR232Page = Parrword_I2CAddress_TAB(DataTAB_Index) \ 256
                RSR232Add = Parrword_I2CAddress_TAB(DataTAB_Index) Mod 256
            End If
        ElseIf F_ReadSerialNo = True Then
            ' The flag is cleared so this jump happens once. The next call falls into the
            ' sequential branch and steps on from page 11, address 0.
            F_ReadSerialNo = False
            RSR232Page = 11
            RSR232Add = 0
        Else
            ' CInt makes the sum an Integer, so it can pass 255 before the carry is split off. For
            ' example, add 240 with a step of 16 gives 256, so page rises by 1 and add becomes 0.
            Address = CInt(RSR232Add) + RSR232ByteJS
            If Address >= 256 Then
                RSR232Page = RSR232Page + Address \ 256
                RSR232Add = Address Mod 256
            Else
                RSR232Add = Address
            End If

            ' Read and write both stop at 8208, which is page 32, address 16. For any other
            ' command End_Address stays 0, and the check below ends the transfer at once.
            Select Case RSR232Com
                Case C_UART_COM_WRITEDATA
                    End_Address = 8208
                Case C_UART_COM_READDATA
                    End_Address = 8208
            End Select
            ' The check runs after advancing, so a block starting at or beyond the end address is
            ' never requested.
            If RSR232Page * 256 + RSR232Add >= End_Address Then
                F_RSR232_End = True
            End If
        End If
    End Sub
End Class
