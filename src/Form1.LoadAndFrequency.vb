' Handles the main form's startup and the checking of frequencies typed into the channel grid. On
' load it sizes the grid, restores default option values, selects the first listed serial port and
' applies the stored language. Input_Freq_culi reads a frequency from a named column of the
' current row and passes it to Freq_Change_Value. That function snaps the value to the nearest
' multiple of 0.005 or 0.00625 inside the limits, or returns 0 to reject it. F_Freq holds whether
' the last entry was accepted, and MsgBox_Freq shows the warning in the current Language.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid gets exactly CHSUM rows, one per channel.
        DataGridView1.RowCount = CHSUM
        ' Defaults are applied before the port list and language are set up.
        Type_Option_Reset()
        GetSerialPortNames()
        ' Requires GetSerialPortNames to have added at least one entry; setting index 0 on an
        ' empty list throws.
        COMToolStripMenuItem.ComboBox.SelectedIndex = 0
        COM_Count = 0
        COM_SelectIndex = COMToolStripMenuItem.ComboBox.SelectedIndex
        SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text
        ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text
        '读取语言
        Try
            ' If reading the stored language throws, WriteLine_Text is called to write the setting
            ' instead.
            ReadLine_Text("语言")
        Catch ex As Exception
            WriteLine_Text("语言")
        End Try
        '设置语言
        Select Case Language
            ' Only "zh-CHS" and "en" trigger a language handler; any other value applies nothing
            ' here.
            Case "zh-CHS"
                ToolStripLabel1_Click(sender, e)
            Case "en"
                ToolStripLabel2_Click(sender, e)
        End Select
    End Sub

    '-----------------------------------------------------------------------------------------------------
    '功能:将获取的频率进行计算变换，获取输入的频率
    '入口参数:Rx_or_Tx_freq：区分接收还是发射，接收还是发射
    '出口参数:（暂时）
    '-----------------------------------------------------------------------------------------------------
    Public Sub Input_Freq_culi(ByVal Rx_or_Tx_freq As String)
        ' A current cell must exist, since its row decides which channel is checked.
        Dim i_row As Integer = DataGridView1.CurrentCell.RowIndex
        Dim CODE_Temp As Double
        Dim Freq_Temp As Double

        Try
            ' CDbl throws on empty or non-numeric text, so such input clears the cell and sets
            ' F_Freq to False.
            Freq_Temp = CDbl(DataGridView1.Item(Rx_or_Tx_freq, i_row).Value)
        Catch ex As Exception
            MsgBox_Freq()
            F_Freq = False
            DataGridView1.Item(Rx_or_Tx_freq, i_row).Value = ""
            Exit Sub
        End Try
        F_Freq = True
        ' A result of 0 means the frequency was outside MaxFreq and MinFreq.
        CODE_Temp = CDbl(Freq_Change_Value(Freq_Temp, MaxFreq, MinFreq))
        If CODE_Temp = 0 Then
            MsgBox_Freq()
            DataGridView1.Item(Rx_or_Tx_freq, i_row).Value = ""
            F_Freq = False
        Else
            ' An accepted value is rewritten with three integer and five decimal digits, e.g.
            ' 435.005 becomes "435.00500".
            DataGridView1.Item(Rx_or_Tx_freq, i_row).Value = String.Format("{0:000.00000}", CODE_Temp)
        End If

    End Sub

    Public Sub MsgBox_Freq()
        ' For any Language other than these two, no message is shown.
        Select Case Language
            Case "en"
                MsgBox("In the receiving frequency and transmitting frequency enter multiple 5K and 6.25K, and between the maximum and minimum", MsgBoxStyle.Exclamation, publicva.Type)
            Case "zh-CHS"
                MsgBox("请在接收频率和发射频率框中输入5K和6.25K的倍数,并在最大值和最小值之间", MsgBoxStyle.Exclamation, publicva.Type)
        End Select
    End Sub

    '-----------------------------------------------------------------------------------------------------
    '功能:将文本框里的值进行取值，判断出适合的值给文本框
    '入口参数:Freq计算值 范围 MaxFreq_Temp MinFreq_Temp
    '出口参数:返回正常值或者0
    '-----------------------------------------------------------------------------------------------------
    Public Function Freq_Change_Value(ByVal Freq As Double, ByVal MaxFreq_Temp As Double, ByVal MinFreq_Temp As Double) As Object
        Dim TempFreq As String = String.Format("{0:000.00000}", Freq)
        ' Drops the decimal point to get an integer in steps of 0.00001, e.g. 435.003 gives
        ' "435.00300" and then 43500300.
        Dim TempFreq_temp As Integer = CInt(TempFreq.Substring(0, 3) + TempFreq.Substring(4, 5))
        Dim Temp1 As Integer = TempFreq_temp Mod 500
        Dim Temp2 As Integer = TempFreq_temp Mod 625
        Dim Temp7, Temp8, Temp6 As Integer

        ' The limits are divided by 10 before being compared with the integer form.
        If (MaxFreq_Temp / 10 >= TempFreq_temp And TempFreq_temp >= MinFreq_Temp / 10) Then
            ' CInt rounds to the nearest whole number, so Temp7 becomes the multiple of 625
            ' nearest the input.
            Temp6 = CInt(TempFreq_temp / 625)
            If Temp2 > 1250 Then
                Temp6 = Temp6 + 1
            End If
            Temp7 = Temp6 * 625

            Temp6 = CInt(TempFreq_temp / 500)
            If Temp1 > 1000 Then
                Temp6 = Temp6 + 1
            End If
            Temp8 = Temp6 * 500


            ' Keeps whichever multiple is closer, and a tie goes to 625. For 43500300, Temp7 =
            ' 43500000 (off by 300) and Temp8 = 43500500 (off by 200), so 43500500 is kept.
            If Math.Abs(Temp7 - TempFreq_temp) > Math.Abs(Temp8 - TempFreq_temp) Then
                TempFreq_temp = Temp8
            Else
                TempFreq_temp = Temp7
            End If


        Else
            TempFreq_temp = 0
        End If

        ' Converts back to the displayed unit, e.g. 43500500 becomes 435.005. A rejected value
        ' stays 0.
        Freq_Change_Value = TempFreq_temp / 100000
    End Function

    ''' <summary>
    ''' Sets every option control to its default index or value.
    ''' </summary>
    Public Sub Type_Option_Reset()
        ComboBox自动关机.SelectedIndex = 0
        ComboBox静噪等级.SelectedIndex = 5
        ComboBox声控增益.SelectedIndex = 0
        ComboBox超时禁发.SelectedIndex = 1
        ComboBox声控延时.SelectedIndex = 2
        ComboBox优先信道.SelectedIndex = 0
        ComboBox消除尾音.SelectedIndex = 1
        ComboBoxPTTID发射.SelectedIndex = 0
        CheckBox侧音.Checked = True
        CheckBox按键音.Checked = True
        CheckBox省电.Checked = True
        ComboBox紧急呼叫开关.SelectedIndex = 0
        ComboBox扫描模式.SelectedIndex = 1
        CheckBox收音机自动切换.Checked = False
        ComboBox键盘锁.SelectedIndex = 0
        CheckBox显示信道别名.Checked = False
        CheckBox显示PTTID.Checked = False
        CheckBox键锁定.Checked = False
        CheckBox扩频.Checked = True
        ComboBox背光灯.SelectedIndex = 0
        ComboBox工作模式.SelectedIndex = 1
        CheckBox启用收音机.Checked = False
        ComboBoxCall铃.SelectedIndex = 0
        ComboBox发射结束音.SelectedIndex = 0
        ComboBox紧急信道.SelectedIndex = 0
        ComboBox步进频率.SelectedIndex = 2
        ComboBox预载波时间.SelectedIndex = 0
        ComboBox首位DTMF码延时.SelectedIndex = 1
        ComboBox特殊码延时.SelectedIndex = 1
        ComboBox数码间隔时间.SelectedIndex = 1
        ComboBox数码延时时间.SelectedIndex = 1
        TextBox开机显示1.Text = " IXRIRA-49"
        TextBox开机显示2.Text = "IXRIRA ELE"
        TextBoxPTTID.Text = ""
        TextBox电子串号.Text = ""


        ' Both frequency boxes start at 435.00000, and the offset starts at zero.
        TextBox接收频率.Text = "435.00000"
        TextBox发射频率.Text = "435.00000"
        ComboBox亚音频解码.SelectedIndex = 0
        ComboBox亚音频编码.SelectedIndex = 0
        ComboBox繁忙禁发.SelectedIndex = 1
        ComboBox宽窄带.SelectedIndex = 0
        ComboBox扫描添加.SelectedIndex = 1
        ComboBox发射功率.SelectedIndex = 1 '功率
        ComboBox倒频.SelectedIndex = 0
        ComboBoxDTMF.SelectedIndex = 0
        TextBox差频值.Text = "000.00000"
        ComboBox差频方向.SelectedIndex = 0
        ComboBox背光灯模式.SelectedIndex = 4


    End Sub

End Class
