' Decodes the radio's memory image into the form's controls and runs the serial-transfer state
' machine on a timer. Channel_Data_Read shows one of three views: the ordinary settings, the
' programming password alone, or the calibration values used in debugging mode. The ordinary view
' covers one edit channel, the channel grid, common parameters, DTMF timing, power-on texts, PTT
' ID and serial number. Timer1_Tick counts down the reply timeout, moves through the listed COM
' ports when nothing answers, updates the progress dialogs, and calls Channel_Data_Read once a
' read completes. FormClose moves dialog shutdown onto the UI thread, and the two language
' handlers switch the UI culture and relabel the form.
Imports System.IO.Ports '添加所使用到的命名空间
Imports System.Threading
Imports System.Globalization

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads only from the image through Channel_Data_Byte, Channel_Freq and the other decoding
    ''' helpers, so it must run after the image is filled. F_Debugging is checked first and takes
    ''' precedence over F_ReadParrword.
    ''' </summary>
    Sub Channel_Data_Read()
        Dim Address, A As Integer
        If F_Debugging = False Then
            If F_ReadParrword = False Then
                TextBox接收频率.Text = CStr(Channel_Freq(C_FRAddress))
                TextBox发射频率.Text = CStr(Channel_Freq(C_FRAddress + 4))
                ComboBox亚音频解码.Text = CStr(CTCSS_DCS_Freq(C_FRAddress + 8, ComboBox亚音频解码.Items(0)))
                ComboBox亚音频编码.Text = CStr(CTCSS_DCS_Freq(C_FRAddress + &HA, ComboBox亚音频编码.Items(0)))
                ' Byte 0xC packs several flags. For 0x35 (0011 0101), busy lock is 0x35 And 3 = 1,
                ' bit2 gives bandwidth 1, bit4 gives scan 1, bit5 gives power 1 and bit7 gives
                ' DTMF 0. Each resulting index must exist in its combo's list.
                ComboBox繁忙禁发.SelectedIndex = Channel_Data_Byte(C_FRAddress + &HC) And (Bit0 Or Bit1)
                ComboBox宽窄带.SelectedIndex = (Channel_Data_Byte(C_FRAddress + &HC) And Bit2) >> 2
                ComboBox扫描添加.SelectedIndex = (Channel_Data_Byte(C_FRAddress + &HC) And Bit4) >> 4
                ComboBox发射功率.SelectedIndex = (Channel_Data_Byte(C_FRAddress + &HC) And Bit5) >> 5
                ComboBoxDTMF.SelectedIndex = (Channel_Data_Byte(C_FRAddress + &HC) And Bit7) >> 7
                ComboBox倒频.SelectedIndex = (Channel_Data_Byte(C_FRAddress + &HD) And Bit5) >> 5
                ' Bits 3 and 4 are masked together and shifted right by 3, giving 0 to 3, so 0x18
                ' yields 3.
                ComboBox差频方向.SelectedIndex = (Channel_Data_Byte(C_FRAddress + &HD) And (Bit3 Or Bit4)) >> 3
                TextBox差频值.Text = CStr(SFT_Freq(C_OFFSETAddress))
                ' Channel A's record starts at 0xD40 + A*16, so channel 2 is at 0xD60. Its name
                ' starts at 0x19C0 + A*8.
                For A = 0 To CHSUM - 1

                    DataGridView1.Item("Column接收频率", A).Value = Channel_Freq(A * &H10 + C_CHAddress)
                    DataGridView1.Item("Column发射频率", A).Value = Channel_Freq(A * &H10 + C_CHAddress + 4)
                    ' A row is blanked when its RX frequency comes back as empty text or
                    ' CHStatus_Read returns False for it. F_None is reset for every row, so one
                    ' row's state does not carry into the next.
                    F_None = False
                    If "" = DataGridView1.Item("Column接收频率", A).Value Then
                        F_None = True
                    End If
                    If CHStatus_Read(A, C_CHSaveTabAddress) Then
                    Else
                        F_None = True
                    End If
                    If F_None = True Then
                        Channel_Nop(A)
                    Else
                        ' A grid combo column rejects a cell value that is not in its Items. Any
                        ' decoded tone missing from the list is therefore added before the cell is
                        ' set, which means the list can grow over repeated reads.
                        If Column亚音频解码.Items.Contains(CTCSS_DCS_Freq(A * &H10 + C_CHAddress + 8, Column亚音频解码.Items.Item(0))) = False Then
                            Column亚音频解码.Items.Add(CTCSS_DCS_Freq(A * &H10 + C_CHAddress + 8, Column亚音频解码.Items.Item(0)))
                        End If
                        DataGridView1.Item("Column亚音频解码", A).Value = CTCSS_DCS_Freq(A * &H10 + C_CHAddress + 8, Column亚音频解码.Items(0))
                        If Column亚音频编码.Items.Contains(CTCSS_DCS_Freq(A * &H10 + C_CHAddress + &HA, Column亚音频编码.Items.Item(0))) = False Then
                            Column亚音频编码.Items.Add(CTCSS_DCS_Freq(A * &H10 + C_CHAddress + &HA, Column亚音频编码.Items.Item(0)))
                        End If
                        DataGridView1.Item("Column亚音频编码", A).Value = CTCSS_DCS_Freq(A * &H10 + C_CHAddress + &HA, Column亚音频编码.Items(0))
                        ' Uses the same bit layout as the edit channel above. Here the values are
                        ' taken from the column Items rather than set as indexes, because grid
                        ' cells hold item values.
                        DataGridView1.Item("Column繁忙禁发", A).Value = Column繁忙禁发.Items(Channel_Data_Byte(A * &H10 + C_CHAddress + &HC) And (Bit0 Or Bit1))
                        DataGridView1.Item("Column宽窄带", A).Value = Column宽窄带.Items((Channel_Data_Byte(A * &H10 + C_CHAddress + &HC) And Bit2) >> 2)
                        DataGridView1.Item("Column扫描添加", A).Value = Column扫描添加.Items((Channel_Data_Byte(A * &H10 + C_CHAddress + &HC) And Bit4) >> 4)
                        DataGridView1.Item("Column发射功率", A).Value = Column发射功率.Items((Channel_Data_Byte(A * &H10 + C_CHAddress + &HC) And Bit5) >> 5)
                        DataGridView1.Item("ColumnDTMF", A).Value = ColumnDTMF.Items((Channel_Data_Byte(A * &H10 + C_CHAddress + &HC) And Bit7) >> 7)
                        DataGridView1.Item("Column倒频", A).Value = Column倒频.Items((Channel_Data_Byte(A * &H10 + C_CHAddress + &HD) And Bit5) >> 5)
                        DataGridView1.Item("Column信道别名", A).Value = Channel_Name(A * &H8 + C_CHNameAddress)
                    End If
                Next
                ''''''''''addr=0xCD0   公共参数
                Address = &HCD0
                ' Common parameters use one byte per option at offsets 0 to 5 and 10 to 15, with
                ' packed flags in bytes 6 to 9. Offset 14 is not read. Each byte value is used
                ' directly as a list index.
                ComboBox自动关机.SelectedIndex = Channel_Data_Byte(Address)
                ComboBox静噪等级.SelectedIndex = Channel_Data_Byte(Address + 1)
                ComboBox声控增益.SelectedIndex = Channel_Data_Byte(Address + 2)
                ComboBox超时禁发.SelectedIndex = Channel_Data_Byte(Address + 3)
                ComboBox声控延时.SelectedIndex = Channel_Data_Byte(Address + 4)
                ComboBox优先信道.SelectedIndex = Channel_Data_Byte(Address + 5)
                ComboBox消除尾音.SelectedIndex = Channel_Data_Byte(Address + 6) And (Bit0 Or Bit1)
                ComboBoxPTTID发射.SelectedIndex = (Channel_Data_Byte(Address + 6) And (Bit2 Or Bit3)) >> 2
                ' A masked byte converted to Boolean is True for any nonzero result. Shifting the
                ' bit down, as some lines do, or leaving it in place, as others do, gives the same
                ' outcome.
                CheckBox侧音.Checked = (Channel_Data_Byte(Address + 6) And Bit4)
                CheckBox按键音.Checked = (Channel_Data_Byte(Address + 7) And Bit0)
                CheckBox省电.Checked = (Channel_Data_Byte(Address + 7) And Bit1)
                ' Bits 6 and 7 are shifted right by 6, giving 0 to 3; for example, 0xC0 gives 3.
                ComboBox紧急呼叫开关.SelectedIndex = (Channel_Data_Byte(Address + 7) And (Bit6 Or Bit7)) >> 6
                ComboBox扫描模式.SelectedIndex = Channel_Data_Byte(Address + 8) And (Bit0 Or Bit1)
                CheckBox收音机自动切换.Checked = (Channel_Data_Byte(Address + 8) And Bit2) >> 2
                ComboBox键盘锁.SelectedIndex = (Channel_Data_Byte(Address + 8) And Bit3) >> 3
                CheckBox显示信道别名.Checked = (Channel_Data_Byte(Address + 8) And Bit4) >> 4
                CheckBox显示PTTID.Checked = (Channel_Data_Byte(Address + 8) And Bit5)
                CheckBox键锁定.Checked = (Channel_Data_Byte(Address + 8) And Bit6)
                CheckBox扩频.Checked = (Channel_Data_Byte(Address + 8) And Bit7)
                ComboBox背光灯.SelectedIndex = Channel_Data_Byte(Address + 9) And (Bit0 Or Bit1)
                ComboBox工作模式.SelectedIndex = (Channel_Data_Byte(Address + 9) And (Bit2 Or Bit3)) >> 2
                CheckBox启用收音机.Checked = (Channel_Data_Byte(Address + 9) And Bit7) >> 7
                ComboBoxCall铃.SelectedIndex = Channel_Data_Byte(Address + 10)
                ComboBox发射结束音.SelectedIndex = Channel_Data_Byte(Address + 11)
                ComboBox紧急信道.SelectedIndex = Channel_Data_Byte(Address + 12)
                ComboBox步进频率.SelectedIndex = Channel_Data_Byte(Address + 13)
                ComboBox背光灯模式.SelectedIndex = Channel_Data_Byte(Address + 15)

                ''''''''''addr=0xCC3   按键定义数据   
                Address = &HCC3
                ' Timing bytes are stored in units of ten, so a stored 5 is shown as "50".
                ComboBox预载波时间.Text = CStr(Channel_Data_Byte(Address) * 10)
                ComboBox首位DTMF码延时.Text = CStr(Channel_Data_Byte(Address + 1) * 10)
                ComboBox特殊码延时.Text = CStr(Channel_Data_Byte(Address + 2) * 10)
                ComboBox数码间隔时间.Text = CStr(Channel_Data_Byte(Address + 3) * 10)
                ComboBox数码延时时间.Text = CStr(Channel_Data_Byte(Address + 4) * 10)

                Address = &HC20
                TextBox开机显示2.Text = ""
                For A = 0 To 5
                    If Channel_Data_Byte(A + Address) > UBound(ASCII_TAB) Then
                        TextBox开机显示2.Text &= ""
                    Else
                        TextBox开机显示2.Text &= ASCII_TAB(Channel_Data_Byte(A + Address))
                    End If
                Next
                Address = &HC28
                TextBox开机显示1.Text = ""
                For A = 0 To 5
                    If Channel_Data_Byte(A + Address) > UBound(ASCII_TAB) Then
                        TextBox开机显示1.Text &= ""
                    Else
                        TextBox开机显示1.Text &= ASCII_TAB(Channel_Data_Byte(A + Address))
                    End If
                Next
                Address = &HC50
                TextBoxPTTID.Text = ""
                ' The PTT ID holds up to 16 codes and ends early at a 0xFF byte. Each code is
                ' looked up in DTMF_Disp_TBL.
                For A = 0 To 15
                    If Channel_Data_Byte(A + Address) = &HFF Then
                        Exit For
                    End If
                    If Channel_Data_Byte(A + Address) > UBound(DTMF_Disp_TBL) Then
                        TextBoxPTTID.Text &= ""
                    Else
                        TextBoxPTTID.Text &= DTMF_Disp_TBL(Channel_Data_Byte(A + Address))
                    End If
                Next
                Address = &H28
                '''''''''''''''''''开始信息addr=0x28
                Dim SN As Byte()
                ' The eight bytes at 0x28 are decoded with the system's default ANSI code page, so
                ' the text shown depends on the machine's locale.
                SN = New Byte(7) {}
                For A = 0 To 7
                    SN(A) = Channel_Data_Byte(A + Address)
                Next
                TextBox电子串号.Text = New String(System.Text.Encoding.Default.GetChars(SN))

            Else
                Address = C_ParrwordAddress
                Dim PRDW As Byte()
                PRDW = New Byte(7) {}
                ' Only the first three bytes at C_ParrwordAddress are copied into the eight-byte
                ' buffer.
                For A = 0 To 2
                    PRDW(A) = Channel_Data_Byte(A + Address)
                Next
                TextBox显示写频密码.Text = New String(System.Text.Encoding.Default.GetChars(PRDW))

            End If
        Else

            ' The calibration view starts with the two frequency limits, followed by battery
            ' voltage steps from 0xB0.
            Address = &H80
            TextBoxMaxFreqRang.Text = CStr(Channel_Freq(Address))
            TextBoxMinFreqRang.Text = CStr(Channel_Freq(Address + 4))

            Address = &HB0
            TextBox待机低压.Text = CStr(Channel_Data_Byte(Address))
            TextBox待机1级.Text = CStr(Channel_Data_Byte(Address + 1))
            TextBox待机2级.Text = CStr(Channel_Data_Byte(Address + 2))
            TextBox发射低压.Text = CStr(Channel_Data_Byte(Address + 3))
            TextBox发射1级.Text = CStr(Channel_Data_Byte(Address + 4))
            TextBox发射2级.Text = CStr(Channel_Data_Byte(Address + 5))
            TextBox发射最高电压.Text = CStr(Channel_Data_Byte(Address + 6))

            Address = &H260
            ' Each band reference is a big-endian byte pair: bytes 0x01 and 0x2C give 1*256 + 44 =
            ' 300. Power values follow as one byte per band: high at 0x266 to 0x268, medium from
            ' 0x269 and low from 0x26C.
            TextBox低频率.Text = CStr(Channel_Data_Byte(Address) * 256 + Channel_Data_Byte(Address + 1))
            TextBox中频率.Text = CStr(Channel_Data_Byte(Address + 2) * 256 + Channel_Data_Byte(Address + 3))
            TextBox高频率.Text = CStr(Channel_Data_Byte(Address + 4) * 256 + Channel_Data_Byte(Address + 5))
            TextBox低频率高功率.Text = CStr(Channel_Data_Byte(Address + 6))
            TextBox中频率高功率.Text = CStr(Channel_Data_Byte(Address + 7))
            TextBox高频率高功率.Text = CStr(Channel_Data_Byte(Address + 8))
            Address = &H269
            TextBox低频率中功率.Text = CStr(Channel_Data_Byte(Address))
            TextBox中频率中功率.Text = CStr(Channel_Data_Byte(Address + 1))
            TextBox高频率中功率.Text = CStr(Channel_Data_Byte(Address + 2))
            Address = &H26C
            TextBox低频率低功率.Text = CStr(Channel_Data_Byte(Address))
            TextBox中频率低功率.Text = CStr(Channel_Data_Byte(Address + 1))
            TextBox高频率低功率.Text = CStr(Channel_Data_Byte(Address + 2))

            Address = &H270
            TextBox晶体偏差.Text = CStr(Channel_Data_Byte(Address))

            Address = &H360
            Dim tempdata As Integer
            ' The reads land at 0x381 and 0x382, or at 0x3D1 and 0x3D2 for narrow band. The 16-bit
            ' value splits into its top nine bits as the open threshold and its low seven bits as
            ' the close threshold. For example, 0x12 and 0x34 form 0x1234 = 4660, which gives 36
            ' and 52.
            tempdata = Channel_Data_Byte(Address + 1 + &H20)
            tempdata = (tempdata << 8) Or Channel_Data_Byte(Address + 2 + &H20)
            TextBox宽带噪声开启阀值.Text = CStr(tempdata >> 7)
            TextBox宽带关闭阀值.Text = CStr(tempdata And &H7F)
            Address = &H3B0
            tempdata = Channel_Data_Byte(Address + 1 + &H20)
            tempdata = (tempdata << 8) Or Channel_Data_Byte(Address + 2 + &H20)
            TextBox窄带开启阀值.Text = CStr(tempdata >> 7)
            TextBox窄带关闭阀值.Text = CStr(tempdata And &H7F)

            Address = &H420
            ' Stored squelch values are inverted around 137, so a stored 100 is shown as 37.
            ' Levels 1 and 9 sit at offsets 1 and 9.
            TextBox调试静噪等级1级.Text = CStr(137 - Channel_Data_Byte(Address + 1))
            TextBox调试静噪等级9级.Text = CStr(137 - Channel_Data_Byte(Address + 9))

            Address = &H460
            TextBox调试VOX等级1级.Text = CStr(Channel_Data_Byte(Address + 0))
            TextBox调试VOX等级9级.Text = CStr(Channel_Data_Byte(Address + 8))
            Address = &H470
            ' Depends on the level-1 VOX box having been filled just above. Its text is converted
            ' to a number and the byte at 0x470 is subtracted, so "40" and a stored 5 show 35.
            TextBoxVOX关闭阀值.Text = TextBox调试VOX等级1级.Text - Channel_Data_Byte(Address + 0)
            Address = &H480
            TextBox宽频偏.Text = CStr(Channel_Data_Byte(Address))
            TextBox宽CTC频偏.Text = CStr(Channel_Data_Byte(Address + 1))
            TextBox宽DCS频偏.Text = CStr(Channel_Data_Byte(Address + 2))
            TextBox宽DTMF幅度.Text = CStr(Channel_Data_Byte(Address + 3))
            TextBox宽1750幅度.Text = CStr(Channel_Data_Byte(Address + 4))
            TextBox宽4095MHZ频偏.Text = CStr(Channel_Data_Byte(Address + 5))
            TextBox宽4550MHZ频偏.Text = CStr(Channel_Data_Byte(Address + 6))
            Address = &H490
            TextBox窄频偏.Text = CStr(Channel_Data_Byte(Address))
            TextBox窄CTC频偏.Text = CStr(Channel_Data_Byte(Address + 1))
            TextBox窄DCS频偏.Text = CStr(Channel_Data_Byte(Address + 2))
            TextBox窄DTMF幅度.Text = CStr(Channel_Data_Byte(Address + 3))
            TextBox窄1750幅度.Text = CStr(Channel_Data_Byte(Address + 4))
            TextBox窄4095MHZ频偏.Text = CStr(Channel_Data_Byte(Address + 5))
            TextBox窄4550MHZ频偏.Text = CStr(Channel_Data_Byte(Address + 6))

        End If
    End Sub
    ''' <summary>
    ''' Runs on every tick. RSR232Time counts down the ticks left before a reply timeout, while
    ''' Time_Count counts up for the idle state.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        RSR232Time = RSR232Time - 1
        Time_Count = Time_Count + 1
        ' Once the transfer is flagged complete, a read sends the NotChanged command and a write
        ' sends the Restart command, each followed by RSR232_OverTime_Exit. Only a read then
        ' refreshes the controls from the image.
        If F_RSR232_End = True Then
            Select Case RSR232Com
                Case C_UART_COM_READDATA ''读数据
                    RSR232_SendCom(C_UART_COM_NotChanged)
                    RSR232_OverTime_Exit()
                    Channel_Data_Read()
                Case C_UART_COM_WRITEDATA '写数据
                    RSR232_SendCom(C_UART_COM_Restart)
                    RSR232_OverTime_Exit()
            End Select
        Else
            ' The timeout is detected only when the counter equals zero exactly. COM_Count tracks
            ' how many ports have been tried; once it exceeds the number listed, the timer stops
            ' and the user is warned. Language values other than "en" and "zh-CHS" show no message
            ' but still end the transfer.
            If 0 = RSR232Time Then
                COM_Count = COM_Count + 1
                If COM_Count > COMToolStripMenuItem.ComboBox.Items.Count Then
                    Timer1.Enabled = False
                    Select Case Language
                        Case "en"
                            MsgBox("Transmission interruption, please check connections and try again!!!", MsgBoxStyle.Exclamation, Type)
                        Case "zh-CHS"
                            MsgBox("传输中断请检测线路连接后重试!!!", MsgBoxStyle.Exclamation, Type)
                    End Select
                    RSR232_OverTime_Exit()
                Else
                    ' Otherwise the next listed port is tried, wrapping to index 0 past the end.
                    ' The 500 ms pause and DoEvents let pending work run before the open port is
                    ' closed. The timeout is reset before opening, so the new port gets a full
                    ' waiting window.
                    SerialPort1.DiscardNull = True
                    If SerialPort1.IsOpen = True Then '如果当前串口打开了,先关闭
                        Thread.Sleep(500)
                        System.Windows.Forms.Application.DoEvents()
                        SerialPort1.Close()
                    End If
                    COM_SelectIndex = COM_SelectIndex + 1
                    If COM_SelectIndex >= COMToolStripMenuItem.ComboBox.Items.Count Then
                        COM_SelectIndex = 0
                    End If
                    COMToolStripMenuItem.ComboBox.SelectedIndex = COM_SelectIndex
                    ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text
                    SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text
                    RSR232Time = C_UART_TIMEOUT
                    ' A listed port that cannot be opened is passed over like one that does not
                    ' answer: the next timeout moves on.
                    Try
                        SerialPort1.Open()
                        UART_Send_COM_START()
                    Catch ex As Exception
                    End Try
                End If
            Else
                Select Case RSR232Stact
                    ' In state 0, Time_Count just wraps back to 0 after reaching 2.
                    Case 0
                        If Time_Count >= 2 Then
                            Time_Count = 0
                        End If
                    ' In any other state, the progress dialog for the current command shows
                    ' JianDouValue both on its bar and as four digits; for example, 37 becomes
                    ' "Byte:    0037".
                    Case Else
                        Select Case RSR232Com
                            Case C_UART_COM_READDATA ''读数据
                                读频提示框.ProgressBar读频.Value = JianDouValue
                                读频提示框.Label1.Text = "Byte:    " + String.Format("{0:D4}", JianDouValue)
                            Case C_UART_COM_WRITEDATA '写数据
                                写频提示框.ProgressBar写频.Value = JianDouValue
                                写频提示框.Label1.Text = "Byte:    " + String.Format("{0:D4}", JianDouValue)
                        End Select
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Me.Invoke runs CloseForm on the thread that owns the form and waits for it to finish, so
    ''' worker-thread code can close the dialogs this way.
    ''' </summary>
    Public Sub FormClose(ByVal name As String)
        Dim form As Form1.DelegateForm = New Form1.DelegateForm(AddressOf CloseForm)
        Me.Invoke(form, name)
    End Sub

    ''' <summary>
    ''' Matches on the dialog's name string. Each dialog has Button1 re-enabled and its bar reset to
    ''' 0 before it closes, and any other name does nothing. The dialogs are reached through their
    ''' My.Forms default instances.
    ''' </summary>
    Public Sub CloseForm(ByVal name As String)
        Select Case name
            Case "读频提示框"
                My.Forms.读频提示框.Button1.Enabled = True
                My.Forms.读频提示框.ProgressBar读频.Value = 0
                My.Forms.读频提示框.Close()

            Case "写频提示框"
                My.Forms.写频提示框.Button1.Enabled = True
                My.Forms.写频提示框.ProgressBar写频.Value = 0
                My.Forms.写频提示框.Close()

        End Select
    End Sub

    ''' <summary>
    ''' SFTMaxFreq is computed once from the initial values, 600000000 - 100000000 = 500000000. It
    ''' does not follow later changes to MaxFreq or MinFreq.
    ''' </summary>
    Public MaxFreq As Double = 600000000
    Public MinFreq As Double = 100000000
    Public SFTMaxFreq As Double = MaxFreq - MinFreq
    Public SFTMinFreq As Double = 0
    Public F_Freq As Boolean = True

    ''' <summary>
    ''' Single-bit masks used to pick flags out of packed setting bytes; Bit0 Or Bit1 forms the
    ''' two-bit mask 3.
    ''' </summary>
    Public Bit0 As Byte = &H1
    Public Bit1 As Byte = &H2
    Public Bit2 As Byte = &H4
    Public Bit3 As Byte = &H8
    Public Bit4 As Byte = &H10
    Public Bit5 As Byte = &H20
    Public Bit6 As Byte = &H40
    Public Bit7 As Byte = &H80


    ''' <summary>
    ''' With 199 records of 16 bytes from 0xD40, the last one is at 0x19A0 and ends at 0x19AF, below
    ''' the names at 0x19C0.
    ''' </summary>
    Public CHSUM As Integer = 199
    Public MyCollections As New Microsoft.VisualBasic.Collection
    ''' <summary>
    ''' The UI culture is set from Language before InitializeComponent, so localized designer
    ''' resources load in that language. Language must hold a valid culture name at this point.
    ''' </summary>
    Public Sub New()    ' 语言选择
        ' 此调用是 Windows 窗体设计器所必需的。
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(Language)
        InitializeComponent()
    End Sub
    ''zh-CHS
    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click
        ' EndEdit commits any cell still being edited before WriteLine_Text runs. Language is then
        ' read back from the culture's name so it matches the case labels used in Timer1_Tick.
        ' After Language_rs relabels the form, ReadLine_Text is called for the channel-table key.
        DataGridView1.EndEdit()
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("zh-CHS")
        Language = System.Threading.Thread.CurrentThread.CurrentUICulture.ToString()
        WriteLine_Text("语言")
        WriteLine_Text("信道表")
        Language_rs("zh-CHS")
        ReadLine_Text("信道表")
    End Sub

    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click
        ' Follows the same sequence as the Chinese handler, using "en".
        DataGridView1.EndEdit()
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("en")
        Language = System.Threading.Thread.CurrentThread.CurrentUICulture.ToString()
        WriteLine_Text("语言")
        WriteLine_Text("信道表")
        Language_rs("en")
        ReadLine_Text("信道表")
    End Sub
End Class
