' Rebuilds the whole Channel_Data_Byte memory image from the form's controls and the channel grid.
' It first sets every byte to 255. It then writes the single frequency record at C_FRAddress, one
' 16-byte record and one 8-byte name per grid row, and the settings block at &HCD0. After that
' comes a run of fixed calibration, text, key, tone and melody tables at hard-coded offsets.
' Frequencies, tone codes and status flags go through helpers that take an image address, while
' each melody string is passed to GetMusicTAB and the shared Temp_TAB is then copied into place.
' Most text boxes are converted to numbers implicitly, so an empty or non-numeric entry throws
' partway through and leaves the image only partly rebuilt.
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports System.Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub Channel_Data_Write()
        Dim i, j As Integer
        ' Declared with six elements, but each GetBytes assignment replaces the array, so its
        ' length always follows the text just encoded; the loops below rely on UBound(C_Ch), not
        ' on the declared size.
        Dim C_Ch(5) As Byte
        Dim CHnum As Integer

        Dim KEY As Byte()
        Dim Model_Name As String
        Dim Model_Bytes As Byte()
        Dim DDD(,) As Integer
        Dim D_ZheLiao(,), D_kuan(,), D_zhai(,) As Integer
        Dim OldTAB() As Byte
        Dim Address As Integer
        Dim data_kp As Byte()
        Dim NAME_data As Byte()
        Dim STR_TAB(,) As String
        Dim Desense_Tab(,), Text_Tab(,), Menu_Name_Tab(,) As String
        Dim Desense_Addr, Text_Addr, Name_Addr, Menu_Name_Addr As Integer
        Dim Tone_Freq() As Integer
        Dim Tone_Freq_Addr As Integer
        Dim VOX_TAB(), VOX_JQ(), D_KaiGuan() As Integer
        Dim Music_Addr1, Music_Addr2, Music_Addr3, Music_Addr4, Music_Addr5, Music_Addr6 As Integer
        Dim Music_Addr7, Music_Addr8, Music_Addr9, Music_Addr10, Music_Addr11 As Integer
        Dim Scale_Addr, Song_Addr1, Song_Addr2, Song_Addr3 As Integer

        ' Short tone patterns, each passed to GetMusicTAB and copied in order from Music1 to
        ' Music11 into the slots starting at &H980.
        Dim Music1 As String = "1|0"
        Dim Music2 As String = "6|0"
        Dim Music3 As String = "3|0"
        Dim Music4 As String = "5|0"
        Dim Music5 As String = "1|@"
        Dim Music6 As String = "4-4-|0"
        Dim Music7 As String = "4556|0"
        Dim Music8 As String = "2312|0"
        Dim Music9 As String = "1212|0"
        Dim Music10 As String = "123|0"
        Dim Music11 As String = "456|0"
        ' Longer melodies for the 64-byte slots at &HA40, &HA80 and &HAC0.
        Dim Song1 As String = "33_2_|11_6,_|2_3_2_3_|5,-|6,6,_5,_|6,1|5_6_3_5_|2-|0"
        Dim Song2 As String = "3__6__1'__7__6__5__6_.5__6|5__6__5_2_3-|3__6__1'__7__6__5__6_.1'__6|5__6__7_1'_6-|0"
        Dim Song3 As String = "1_2_|33_5_3_2_2_1_|2--1_2_|33_5_3_2_1_5,_|6,--6,_3_|22_1_6,5,_6,_|1---|0"

        ' Every byte from 0 to C_DataTABSum starts at 255, so any address skipped below stays 255:
        ' gaps between tables, the unused tail of a short name, or the name slot of an empty
        ' channel.
        For i = 0 To C_DataTABSum
            Channel_Data_Byte(i) = 255
        Next

        '1.接收频率可调范围
        Channel_Freq_Write(C_FRAddress, CDbl(TextBox接收频率.Text))
        '2.发射频率可调范围
        Channel_Freq_Write(C_FRAddress + 4, CDbl(TextBox发射频率.Text))
        '3.接收CTC/DCS
        CTCSS_DCS_Freq_Write(C_FRAddress + 8, ComboBox亚音频解码.Text)
        '4.发射CTCSS/DCS
        CTCSS_DCS_Freq_Write(C_FRAddress + 10, ComboBox亚音频编码.Text)

        ' Byte 12 packs five fields by adding shifted indexes at bits 0-1, 2-3, 4, 5-6 and 7.
        ' Because + is used instead of Or, an index wider than its field carries into the next
        ' one; with index 1 in every field the byte is 1 + 4 + 16 + 32 + 128 = 181.
        Channel_Data_Byte(C_FRAddress + 12) = CByte(ComboBox繁忙禁发.SelectedIndex)
        Channel_Data_Byte(C_FRAddress + 12) += ComboBox宽窄带.SelectedIndex << 2

        Channel_Data_Byte(C_FRAddress + 12) += ComboBox扫描添加.SelectedIndex << 4
        Channel_Data_Byte(C_FRAddress + 12) += ComboBox发射功率.SelectedIndex << 5
        Channel_Data_Byte(C_FRAddress + 12) += ComboBoxDTMF.SelectedIndex << 7
        ' Byte 13 is assigned first so its old value is replaced; one index goes in at bit 5 and
        ' the next at bit 3, leaving bits 0-2 zero.
        Channel_Data_Byte(C_FRAddress + 13) = CByte(ComboBox倒频.SelectedIndex << 5)
        Channel_Data_Byte(C_FRAddress + 13) += ComboBox差频方向.SelectedIndex << 3

        '差频值
        SFT_Freq_Write(C_OFFSETAddress, CDbl(TextBox差频值.Text))

        ' Grid row i maps to the 16-byte record at C_CHAddress + i*16 and the 8-byte name at
        ' C_CHNameAddress + i*8, so row 3 uses offsets 48 and 24. CHSUM must not exceed the grid's
        ' row count, because Item(..., i) is read for every i.
        For i = 0 To CHSUM - 1
            '信道数据固定16byte 需要使用CHSUM来确定具体有多少信道

            F_None = False
            ' A row counts as empty only when both the receive and the transmit cell equal the
            ' empty string, so one filled frequency is enough to encode the row. F_None is not a
            ' local and keeps its last value after the loop.
            If "" = DataGridView1.Item("Column接收频率", i).Value AndAlso _
                                "" = DataGridView1.Item("Column发射频率", i).Value Then F_None = True
            If F_None Then
                '擦除DB
                For j = 0 To 15
                    ' Only the 16-byte record is reset here; the name slot is left alone but
                    ' already holds 255 from the fill at the top.
                    Channel_Data_Byte(i * 16 + C_CHAddress + j) = 255
                Next
                ' An empty channel is marked deleted in both the save table and the scan table.
                CHStatus_Write(i, "删除", C_CHSaveTabAddress)
                CHStatus_Write(i, "删除", C_CHScanAddTabAddress)
            Else

                '接收频率
                Channel_Freq_Write(i * 16 + C_CHAddress, CDbl(DataGridView1.Item("Column接收频率", i).Value))
                '发射频率
                Channel_Freq_Write(i * 16 + C_CHAddress + 4, CDbl(DataGridView1.Item("Column发射频率", i).Value))
                '接收CTC/DCS
                CTCSS_DCS_Freq_Write(i * 16 + C_CHAddress + 8, DataGridView1.Item("Column亚音频解码", i).Value)
                '发射CTCSS/DCS
                CTCSS_DCS_Freq_Write(i * 16 + C_CHAddress + 10, DataGridView1.Item("Column亚音频编码", i).Value)
                ' Each option cell becomes its index in the column's item list. A value missing
                ' from that list gives -1, which CByte rejects with an OverflowException, so every
                ' cell must hold one of the listed items.
                Channel_Data_Byte(i * 16 + C_CHAddress + 12) = CByte(Column繁忙禁发.Items.IndexOf(DataGridView1.Item("Column繁忙禁发", i).Value))
                Channel_Data_Byte(i * 16 + C_CHAddress + 12) += Column宽窄带.Items.IndexOf(DataGridView1.Item("Column宽窄带", i).Value) << 2
                Channel_Data_Byte(i * 16 + C_CHAddress + 12) += Column扫描添加.Items.IndexOf(DataGridView1.Item("Column扫描添加", i).Value) << 4
                Channel_Data_Byte(i * 16 + C_CHAddress + 12) += Column发射功率.Items.IndexOf(DataGridView1.Item("Column发射功率", i).Value) << 5
                Channel_Data_Byte(i * 16 + C_CHAddress + 12) += ColumnDTMF.Items.IndexOf(DataGridView1.Item("ColumnDTMF", i).Value) << 7
                ' As in the front record, byte 13 takes one field at bit 5, but the bit-3 field
                ' here comes from Get_SFT_Flag applied to the row's receive and transmit
                ' frequencies rather than from a combo box.
                Channel_Data_Byte(i * 16 + C_CHAddress + 13) = CByte(Column倒频.Items.IndexOf(DataGridView1.Item("Column倒频", i).Value) << 5)
                '差频方向 分 "0" "+" "-" 
                Channel_Data_Byte(i * 16 + C_CHAddress + 13) += Get_SFT_Flag(CDbl(DataGridView1.Item("Column接收频率", i).Value), CDbl(DataGridView1.Item("Column发射频率", i).Value)) << 3

                '通道名称
                Try
                    ' The alias is encoded with Encoding.Default; an empty cell value makes
                    ' ToString throw, and the catch turns that into an empty name.
                    C_Ch = System.Text.Encoding.Default.GetBytes(DataGridView1.Item("Column信道别名", i).Value.ToString())
                    CHnum = UBound(C_Ch)
                Catch ex As Exception
                    ' CHnum = -1 makes every j greater than CHnum in the loop below, so all eight
                    ' name bytes become &HFF; C_Ch keeps its previous contents but is never read.
                    CHnum = -1
                End Try
                ' Names are cut to 8 bytes and padded with &HFF: a 5-byte alias gives CHnum = 4,
                ' so j = 0 to 4 go through GetASCIINum and j = 5 to 7 become &HFF.
                For j = 0 To 7
                    If j > CHnum Then
                        Channel_Data_Byte(i * 8 + j + C_CHNameAddress) = &HFF
                    Else
                        Channel_Data_Byte(i * 8 + j + C_CHNameAddress) = GetASCIINum(C_Ch(j))
                    End If
                Next

                '10.扫描组 扫描/添加
                If Column扫描添加.Items.IndexOf(DataGridView1.Item("Column扫描添加", i).Value) Then
                    ' The If tests the index itself, so index 0 removes the channel from the scan
                    ' table and any other index adds it.
                    CHStatus_Write(i, "添加", C_CHScanAddTabAddress)
                Else
                    CHStatus_Write(i, "删除", C_CHScanAddTabAddress)
                End If
                ' Every non-empty channel is entered in the save table, whatever its scan setting.
                CHStatus_Write(i, "添加", C_CHSaveTabAddress)
            End If

        Next

        '------------------------------------------------------------------  状态
        Address = &HCD0

        '06 自动关机
        Channel_Data_Byte(Address) = ComboBox自动关机.SelectedIndex
        '07 静噪等级
        Channel_Data_Byte(Address + 1) = ComboBox静噪等级.SelectedIndex
        '08 声控增益
        Channel_Data_Byte(Address + 2) = ComboBox声控增益.SelectedIndex
        '09 超时禁发TOT
        Channel_Data_Byte(Address + 3) = ComboBox超时禁发.SelectedIndex
        '10 声控延时VOX-DLY
        Channel_Data_Byte(Address + 4) = ComboBox声控延时.SelectedIndex
        '11 优先信道
        Channel_Data_Byte(Address + 5) = ComboBox优先信道.SelectedIndex
        '13 PTTID "消除尾音码" "PTTID发射"①0②BOT③END④BOTH
        Channel_Data_Byte(Address + 6) = ComboBox消除尾音.SelectedIndex
        ' Byte 6 holds one combo index in bits 0-1, a second in bits 2-3 and a checkbox flag from
        ' Get_Flag at bit 4.
        Channel_Data_Byte(Address + 6) += ComboBoxPTTID发射.SelectedIndex << 2
        '"侧音" "0" "1"
        Channel_Data_Byte(Address + 6) += Get_Flag(CheckBox侧音.Checked) << 4
        ' Byte 7 uses bits 0 and 1 for two checkbox flags and bit 6 upward for a combo index; bits
        ' 2 to 5 are left zero.
        Channel_Data_Byte(Address + 7) = Get_Flag(CheckBox按键音.Checked)
        Channel_Data_Byte(Address + 7) += Get_Flag(CheckBox省电.Checked) << 1
        Channel_Data_Byte(Address + 7) += ComboBox紧急呼叫开关.SelectedIndex << 6
        ' Byte 8 uses all eight bits: a combo index in bits 0-1, flags at bits 2, 4, 5, 6 and 7,
        ' and a combo index at bit 3 that has only one bit, so it must be 0 or 1 or it carries
        ' into bit 4.
        Channel_Data_Byte(Address + 8) = ComboBox扫描模式.SelectedIndex
        Channel_Data_Byte(Address + 8) += Get_Flag(CheckBox收音机自动切换.Checked) << 2
        Channel_Data_Byte(Address + 8) += ComboBox键盘锁.SelectedIndex << 3

        Channel_Data_Byte(Address + 8) += Get_Flag(CheckBox显示信道别名.Checked) << 4
        Channel_Data_Byte(Address + 8) += Get_Flag(CheckBox显示PTTID.Checked) << 5
        Channel_Data_Byte(Address + 8) += Get_Flag(CheckBox键锁定.Checked) << 6
        Channel_Data_Byte(Address + 8) += Get_Flag(CheckBox扩频.Checked) << 7
        ' Byte 9 holds combo indexes from bit 0 and from bit 2, and a checkbox flag at bit 7.
        Channel_Data_Byte(Address + 9) = ComboBox背光灯.SelectedIndex
        Channel_Data_Byte(Address + 9) += ComboBox工作模式.SelectedIndex << 2
        Channel_Data_Byte(Address + 9) += Get_Flag(CheckBox启用收音机.Checked) << 7
        ' Bytes 10 to 15 take whole-byte values, and byte 14 is always written as zero.
        Channel_Data_Byte(Address + 10) = ComboBoxCall铃.SelectedIndex
        Channel_Data_Byte(Address + 11) = ComboBox发射结束音.SelectedIndex
        Channel_Data_Byte(Address + 12) = ComboBox紧急信道.SelectedIndex
        Channel_Data_Byte(Address + 13) = ComboBox步进频率.SelectedIndex
        Channel_Data_Byte(Address + 14) = &H0
        Channel_Data_Byte(Address + 15) = ComboBox背光灯模式.SelectedIndex
        '19 预载波时间
        Address = &HCC3
        ' These five timing values at &HCC3 to &HCC7 are stored in units of ten, so 300 stores 30.
        ' The Double from / is rounded when it is stored, so a value that is not a multiple of 10
        ' is rounded, with halves going to the even number.
        Channel_Data_Byte(Address + 0) = ComboBox预载波时间.Text / 10
        Channel_Data_Byte(Address + 1) = ComboBox首位DTMF码延时.Text / 10
        Channel_Data_Byte(Address + 2) = ComboBox特殊码延时.Text / 10
        Channel_Data_Byte(Address + 3) = ComboBox数码间隔时间.Text / 10
        Channel_Data_Byte(Address + 4) = ComboBox数码延时时间.Text / 10
        ' "开机显示2"
        Address = &HC20
        ' The two boot display strings get 6 bytes each, at &HC20 and &HC28. An empty box gives an
        ' empty array with UBound -1, so all six bytes become &HFF, and longer text is cut to six
        ' bytes.
        C_Ch = System.Text.Encoding.Default.GetBytes(TextBox开机显示2.Text)
        For i = 0 To 5
            If i > UBound(C_Ch) Then Channel_Data_Byte(i + Address) = &HFF Else Channel_Data_Byte(i + Address) = GetASCIINum(C_Ch(i))
        Next
        '"开机显示1"
        Address = &HC28
        C_Ch = System.Text.Encoding.Default.GetBytes(TextBox开机显示1.Text)
        For i = 0 To 5
            If i > UBound(C_Ch) Then Channel_Data_Byte(i + Address) = &HFF Else Channel_Data_Byte(i + Address) = GetASCIINum(C_Ch(i))
        Next
        '"PTTID"
        Address = &HC50
        ' PTTID gets 16 bytes at &HC50, mapped with GetDTMFNum instead of GetASCIINum and padded
        ' with &HFF.
        C_Ch = System.Text.Encoding.Default.GetBytes(TextBoxPTTID.Text)
        For i = 0 To 15
            If i > UBound(C_Ch) Then Channel_Data_Byte(i + Address) = &HFF Else Channel_Data_Byte(i + Address) = GetDTMFNum(C_Ch(i))
        Next
        '"电子串号"
        Address = &H28
        ' Eight bytes from &H28, copied as encoded with no mapping; shorter text is padded with
        ' &HFF.
        KEY = System.Text.Encoding.Default.GetBytes(TextBox电子串号.Text)
        For i = 0 To 7
            If i > UBound(KEY) Then Channel_Data_Byte(i + Address) = &HFF Else Channel_Data_Byte(i + Address) = KEY(i)
        Next

        '型号
        Address = &H10
        ' The model name is written as raw UTF-8 bytes with no terminator; its seven bytes land at
        ' &H10 to &H16, and the rest of that area keeps its 255 fill.
        Model_Name = "SMP-328"
        Model_Bytes = System.Text.Encoding.UTF8.GetBytes(Model_Name)
        For i = 0 To UBound(Model_Bytes)
            Channel_Data_Byte(Address + i) = Model_Bytes(i)
        Next
        '频率范围
        Address = &H80
        ' The maximum goes first, at &H80, and the minimum four bytes later at &H84, the same
        ' 4-byte spacing used for receive and transmit frequencies.
        Channel_Freq_Write(Address, CDbl(TextBoxMaxFreqRang.Text))
        Channel_Freq_Write(Address + 4, CDbl(TextBoxMinFreqRang.Text))
        '边带宽度
        Address = &H90
        ' Twelve constant bytes at &H90 to &H9B, identical on every call and not taken from any
        ' control.
        Channel_Data_Byte(Address) = &H50
        Channel_Data_Byte(Address + 1) = &H80
        Channel_Data_Byte(Address + 2) = &HF8
        Channel_Data_Byte(Address + 3) = &H66
        Channel_Data_Byte(Address + 4) = &H17
        Channel_Data_Byte(Address + 5) = &HC0
        Channel_Data_Byte(Address + 6) = &H0
        Channel_Data_Byte(Address + 7) = &H4
        Channel_Data_Byte(Address + 8) = &H0
        Channel_Data_Byte(Address + 9) = &H0
        Channel_Data_Byte(Address + 10) = &H0
        Channel_Data_Byte(Address + 11) = &H20

        '确认密码
        Address = C_ParrwordAddress
        ' Only the first three bytes of the confirmed password are stored, raw; a shorter entry is
        ' padded with &HFF.
        KEY = System.Text.Encoding.Default.GetBytes(TextBox确认新密码.Text)
        For i = 0 To 2
            If i > UBound(KEY) Then Channel_Data_Byte(i + Address) = &HFF Else Channel_Data_Byte(i + Address) = KEY(i)
        Next
        '电压
        Address = &HB0
        ' Voltage text is assigned straight into the image, so each box must hold a whole number
        ' that fits the element type; non-numeric text throws.
        Channel_Data_Byte(Address) = TextBox待机低压.Text
        Channel_Data_Byte(Address + 1) = TextBox待机1级.Text
        Channel_Data_Byte(Address + 2) = TextBox待机2级.Text
        Channel_Data_Byte(Address + 3) = TextBox发射低压.Text
        Channel_Data_Byte(Address + 4) = TextBox发射1级.Text
        Channel_Data_Byte(Address + 5) = TextBox发射2级.Text
        Channel_Data_Byte(Address + 6) = TextBox发射最高电压.Text
        ' Three fixed bytes at &HBA to &HBC; &HB7 to &HB9, between the voltage entries and these,
        ' stay 255.
        Address = &HBA
        Channel_Data_Byte(Address) = &H78
        Channel_Data_Byte(Address + 1) = &HA
        Channel_Data_Byte(Address + 2) = &HC8

        Address = &H250
        '频段1            
        Channel_Data_Byte(Address + 0) = &H0
        ' Sixteen constant bytes fill &H250 to &H25F.
        Channel_Data_Byte(Address + 1) = &H5
        Channel_Data_Byte(Address + 2) = &H0
        Channel_Data_Byte(Address + 3) = &H0
        Channel_Data_Byte(Address + 4) = &H0
        Channel_Data_Byte(Address + 5) = &H0
        Channel_Data_Byte(Address + 6) = &H12
        Channel_Data_Byte(Address + 7) = &H3
        Channel_Data_Byte(Address + 8) = &H0
        Channel_Data_Byte(Address + 9) = &H0
        Channel_Data_Byte(Address + 10) = &H0
        Channel_Data_Byte(Address + 11) = &H0
        Channel_Data_Byte(Address + 12) = &H1
        Channel_Data_Byte(Address + 13) = &H3
        Channel_Data_Byte(Address + 14) = &H1
        Channel_Data_Byte(Address + 15) = &H4
        '频段边界
        Address = &H260
        ' Each boundary is stored big-endian in two bytes: integer division by 256 gives the high
        ' byte and Mod 256 the low one, so 4350 becomes 16 and 254. Values must stay below 65536.
        Channel_Data_Byte(Address) = TextBox低频率.Text \ &H100
        Channel_Data_Byte(Address + 1) = TextBox低频率.Text Mod &H100
        Channel_Data_Byte(Address + 2) = TextBox中频率.Text \ &H100
        Channel_Data_Byte(Address + 3) = TextBox中频率.Text Mod &H100
        Channel_Data_Byte(Address + 4) = TextBox高频率.Text \ &H100
        Channel_Data_Byte(Address + 5) = TextBox高频率.Text Mod &H100

        '功率
        Channel_Data_Byte(Address + 6) = TextBox低频率高功率.Text
        Channel_Data_Byte(Address + 7) = TextBox中频率高功率.Text
        Channel_Data_Byte(Address + 8) = TextBox高频率高功率.Text
        ' The power entries form a 3x3 block: high power at &H266 to &H268, middle here at &H269
        ' to &H26B, and low at &H26C to &H26E, each row ordered low, middle, high frequency.
        Address = &H269
        Channel_Data_Byte(Address) = TextBox低频率中功率.Text
        Channel_Data_Byte(Address + 1) = TextBox中频率中功率.Text
        Channel_Data_Byte(Address + 2) = TextBox高频率中功率.Text
        Address = &H26C
        Channel_Data_Byte(Address) = TextBox低频率低功率.Text
        Channel_Data_Byte(Address + 1) = TextBox中频率低功率.Text
        Channel_Data_Byte(Address + 2) = TextBox高频率低功率.Text
        '晶体偏差
        Address = &H270
        Channel_Data_Byte(Address) = TextBox晶体偏差.Text

        '参数表
        Address = &H280
        ' Each row's three integers are later packed into four bytes. ReDim without Preserve
        ' allocates a fresh array, so the later ReDim calls never change arrays already assigned
        ' elsewhere.
        ReDim DDD(41, 2)
        DDD(0, 0) = 48
        DDD(0, 1) = 1
        DDD(0, 2) = 20

        DDD(1, 0) = 48
        DDD(1, 1) = 4
        DDD(1, 2) = 0

        DDD(2, 0) = 4
        DDD(2, 1) = 4048
        DDD(2, 2) = 0

        DDD(3, 0) = 10
        DDD(3, 1) = 32288
        DDD(3, 2) = 0

        DDD(4, 0) = 19
        DDD(4, 1) = 41216
        DDD(4, 2) = 0

        DDD(5, 0) = 49
        DDD(5, 1) = 49
        DDD(5, 2) = 0

        DDD(6, 0) = 51
        DDD(6, 1) = 17573
        DDD(6, 2) = 0

        DDD(7, 0) = 52
        DDD(7, 1) = 11150
        DDD(7, 2) = 0

        DDD(8, 0) = 65
        DDD(8, 1) = 18191
        DDD(8, 2) = 0

        DDD(9, 0) = 68
        DDD(9, 1) = 3583
        DDD(9, 2) = 0

        DDD(10, 0) = 71
        DDD(10, 1) = 32559
        DDD(10, 2) = 0

        DDD(11, 0) = 79
        DDD(11, 1) = 11362
        DDD(11, 2) = 0

        DDD(12, 0) = 83
        DDD(12, 1) = 148
        DDD(12, 2) = 0

        DDD(13, 0) = 84
        DDD(13, 1) = 8216
        DDD(13, 2) = 0

        DDD(14, 0) = 85
        DDD(14, 1) = 129
        DDD(14, 2) = 0

        DDD(15, 0) = 86
        DDD(15, 1) = 2850
        DDD(15, 2) = 0

        DDD(16, 0) = 87
        DDD(16, 1) = 7168
        DDD(16, 2) = 0

        DDD(17, 0) = 88
        DDD(17, 1) = 32781
        DDD(17, 2) = 0

        DDD(18, 0) = 90
        DDD(18, 1) = 3803
        DDD(18, 2) = 0

        DDD(19, 0) = 99
        DDD(19, 1) = 16383
        DDD(19, 2) = 0

        DDD(20, 0) = 127    '动态表更新
        DDD(20, 1) = 1
        DDD(20, 2) = 0

        DDD(21, 0) = 5
        DDD(21, 1) = 12
        DDD(21, 2) = 0

        DDD(22, 0) = 6
        DDD(22, 1) = 524
        DDD(22, 2) = 0

        DDD(23, 0) = 7
        DDD(23, 1) = 780
        DDD(23, 2) = 0

        DDD(24, 0) = 8
        DDD(24, 1) = 804
        DDD(24, 2) = 0

        DDD(25, 0) = 9
        DDD(25, 1) = 4932
        DDD(25, 2) = 0

        DDD(26, 0) = 10
        DDD(26, 1) = 16196
        DDD(26, 2) = 0

        DDD(27, 0) = 11
        DDD(27, 1) = 16196
        DDD(27, 2) = 0

        DDD(28, 0) = 12
        DDD(28, 1) = 16196
        DDD(28, 2) = 0

        DDD(29, 0) = 13
        DDD(29, 1) = 16196
        DDD(29, 2) = 0

        DDD(30, 0) = 14
        DDD(30, 1) = 16196
        DDD(30, 2) = 0

        DDD(31, 0) = 15
        DDD(31, 1) = 16196
        DDD(31, 2) = 0


        DDD(32, 0) = &H12
        DDD(32, 1) = 57581
        DDD(32, 2) = 0

        DDD(33, 0) = 19
        DDD(33, 1) = 62206
        DDD(33, 2) = 0

        DDD(34, 0) = 20
        DDD(34, 1) = 2582
        DDD(34, 2) = 0

        DDD(35, 0) = 21
        DDD(35, 1) = 9252
        DDD(35, 2) = 0

        DDD(36, 0) = 22
        DDD(36, 1) = 9252
        DDD(36, 2) = 0

        DDD(37, 0) = 23
        DDD(37, 1) = 9252
        DDD(37, 2) = 0

        DDD(38, 0) = 127    '动态表更新
        DDD(38, 1) = 0
        DDD(38, 2) = 0

        DDD(39, 0) = 48
        DDD(39, 1) = 16548
        DDD(39, 2) = &H14

        DDD(40, 0) = 48
        DDD(40, 1) = 16550
        DDD(40, 2) = &H14

        DDD(41, 0) = 48
        DDD(41, 1) = 16390
        DDD(41, 2) = &H14


        ' Assigning an array copies only the reference, so D_ZheLiao and DDD share storage until
        ' the next ReDim gives DDD a new array; edits made to the later tables therefore never
        ' reach this one.
        D_ZheLiao = DDD
        ' The row count, 42, goes to &H27F, just below the table's start at &H280.
        Channel_Data_Byte(&H27F) = UBound(D_ZheLiao) + 1
        ' Each row takes four bytes: column 0, column 1 as high then low byte, and column 2. Row 2
        ' (4, 4048, 0) becomes 4, 15, 208, 0, since 4048 = 15*256 + 208; the shift binds tighter
        ' than And. The 42 rows fill &H280 to &H327.
        For i = 0 To UBound(D_ZheLiao)
            Channel_Data_Byte(Address + 0 + i * 4) = D_ZheLiao(i, 0)
            Channel_Data_Byte(Address + 1 + i * 4) = D_ZheLiao(i, 1) >> 8 And &HFF
            Channel_Data_Byte(Address + 2 + i * 4) = D_ZheLiao(i, 1) And &HFF
            Channel_Data_Byte(Address + 3 + i * 4) = D_ZheLiao(i, 2)
        Next

        '峰值偏差(WIDE)
        Address = &H360
        ' A 13-row table in the same layout, written from &H360 to &H393.
        ReDim DDD(12, 2)
        DDD(0, 0) = 17
        DDD(0, 1) = 15671
        DDD(0, 2) = 0

        DDD(1, 0) = 18
        DDD(1, 1) = 256
        DDD(1, 2) = 0

        DDD(2, 0) = 21
        DDD(2, 1) = 7936
        DDD(2, 2) = 0

        DDD(3, 0) = 50
        DDD(3, 1) = 30564
        DDD(3, 2) = 0

        DDD(4, 0) = 52
        DDD(4, 1) = 11147
        DDD(4, 2) = 0

        DDD(5, 0) = 58
        DDD(5, 1) = 17603
        DDD(5, 2) = 0

        DDD(6, 0) = 60
        DDD(6, 1) = 6448
        DDD(6, 2) = 0

        DDD(7, 0) = 63
        DDD(7, 1) = 10706
        DDD(7, 2) = 0

        DDD(8, 0) = 72
        DDD(8, 1) = 8255
        DDD(8, 2) = 0

        DDD(9, 0) = 96
        DDD(9, 1) = 4126
        DDD(9, 2) = 0

        DDD(10, 0) = 98
        DDD(10, 1) = 14183
        DDD(10, 2) = 0

        DDD(11, 0) = 101
        DDD(11, 1) = 138
        DDD(11, 2) = 0

        DDD(12, 0) = 102
        DDD(12, 1) = 65454
        DDD(12, 2) = 0

        D_kuan = DDD
        ' The count 13 goes to &H27E, one byte below the first table's count.
        Channel_Data_Byte(&H27E) = UBound(D_kuan) + 1
        ' Row 8's middle value is rebuilt from two threshold boxes: the open value shifted left by
        ' 7 and the close value Or'ed into the low 7 bits. Open 20 and close 10 give 2560 Or 10 =
        ' 2570, stored as bytes 10 and 10. A close value of 128 or more would overlap the open
        ' field.
        D_kuan(8, 1) = TextBox宽带噪声开启阀值.Text << 7 Or TextBox宽带关闭阀值.Text
        For i = 0 To UBound(D_kuan)
            Channel_Data_Byte(Address + 0 + i * 4) = D_kuan(i, 0)
            Channel_Data_Byte(Address + 1 + i * 4) = D_kuan(i, 1) >> 8 And &HFF
            Channel_Data_Byte(Address + 2 + i * 4) = D_kuan(i, 1) And &HFF
            Channel_Data_Byte(Address + 3 + i * 4) = D_kuan(i, 2)
        Next


        '峰值偏差(NARROW)
        Address = &H3B0
        ' Same 13-row layout, written from &H3B0 to &H3E3; rows 0 and 1 match the previous table,
        ' and the later column-1 values differ.
        ReDim DDD(12, 2)
        DDD(0, 0) = 17
        DDD(0, 1) = 15671
        DDD(0, 2) = 0

        DDD(1, 0) = 18
        DDD(1, 1) = 256
        DDD(1, 2) = 0

        DDD(2, 0) = 21
        DDD(2, 1) = 4352
        DDD(2, 2) = 0

        DDD(3, 0) = 50
        DDD(3, 1) = 17557
        DDD(3, 2) = 0

        DDD(4, 0) = 52
        DDD(4, 1) = 11148
        DDD(4, 2) = 0

        DDD(5, 0) = 58
        DDD(5, 1) = 16579
        DDD(5, 2) = 0

        DDD(6, 0) = 60
        DDD(6, 1) = 1031
        DDD(6, 2) = 0

        DDD(7, 0) = 63
        DDD(7, 1) = 10448
        DDD(7, 2) = 0

        DDD(8, 0) = 72
        DDD(8, 1) = 6709
        DDD(8, 2) = 0

        DDD(9, 0) = 96
        DDD(9, 1) = 7095
        DDD(9, 2) = 0

        DDD(10, 0) = 98
        DDD(10, 1) = 5157
        DDD(10, 2) = 0

        DDD(11, 0) = 101
        DDD(11, 1) = 9364
        DDD(11, 2) = 0

        DDD(12, 0) = 102
        DDD(12, 1) = 60206
        DDD(12, 2) = 0
        D_zhai = DDD
        ' Row 8 is rebuilt from the narrow thresholds with the same open << 7 Or close packing.
        D_zhai(8, 1) = TextBox窄带开启阀值.Text << 7 Or TextBox窄带关闭阀值.Text
        For i = 0 To UBound(D_zhai)
            Channel_Data_Byte(Address + 0 + i * 4) = D_zhai(i, 0)
            Channel_Data_Byte(Address + 1 + i * 4) = D_zhai(i, 1) >> 8 And &HFF
            Channel_Data_Byte(Address + 2 + i * 4) = D_zhai(i, 1) And &HFF
            Channel_Data_Byte(Address + 3 + i * 4) = D_zhai(i, 2)
        Next

        '按键表
        Address = &H400
        ' Twenty fixed bytes, copied unchanged to &H400 to &H413.
        ReDim OldTAB(19)
        OldTAB(0) = &H10
        OldTAB(1) = &H12
        OldTAB(2) = &H11
        OldTAB(3) = &HF
        OldTAB(4) = &H1
        OldTAB(5) = &H2
        OldTAB(6) = &H3
        OldTAB(7) = &HB
        OldTAB(8) = &H4
        OldTAB(9) = &H5
        OldTAB(10) = &H6
        OldTAB(11) = &H0
        OldTAB(12) = &H7
        OldTAB(13) = &H8
        OldTAB(14) = &H9
        OldTAB(15) = &HA
        OldTAB(16) = &HFF
        OldTAB(17) = &HD
        OldTAB(18) = &HE
        OldTAB(19) = &HC

        data_kp = OldTAB
        For i = 0 To (UBound(data_kp))
            Channel_Data_Byte(Address + i) = data_kp(i)
        Next

        '静噪等级
        Address = &H420

        ' Ten squelch levels: index 0 keeps its initial value, and indexes 1 to 9 are replaced
        ' using the two tuning boxes.
        Dim ALL_JQ() As Integer
        ALL_JQ = {135, 130, 122, 118, 116, 115, 114, 113, 112, 80}
        ' After the loop below, S_A(i) for i = 1 to 9 is one more than ALL_JQ(i), while S_A(0)
        ' keeps its initial value.
        Dim S_A() As Integer = {135, 134, 125, 122, 119, 118, 117, 116, 115, 114}
        For i = 0 To 8
            ' Linear interpolation between the two boxes: i = 0 writes index 9 with the level-9
            ' value and i = 8 writes index 1 with the level-1 value. With 120 and 100, i = 4 gives
            ' 20*4/8 + 100 = 110 at index 5. The text is converted implicitly and the result is
            ' rounded to an integer.
            ALL_JQ(9 - i) = (TextBox调试静噪等级1级.Text - TextBox调试静噪等级9级.Text) * i / 8 + TextBox调试静噪等级9级.Text
        Next


        ' The end points are set straight from the boxes again, matching what the loop already
        ' wrote for whole-number input.
        ALL_JQ(1) = TextBox调试静噪等级1级.Text
        ALL_JQ(9) = TextBox调试静噪等级9级.Text

        For i = 1 To 9
            S_A(i) = ALL_JQ(i) + 1
        Next
        For i = 0 To (UBound(ALL_JQ))
            ' Levels are stored inverted, as &H89 (137) minus the level, so 135 becomes 2 and 110
            ' becomes 27. Since S_A adds one, the boxes must stay at 136 or below, or the stored
            ' value goes negative.
            Channel_Data_Byte(Address + i) = &H89 - ALL_JQ(i)
        Next

        ' S_A follows right after the ten ALL_JQ bytes, at &H42A to &H433, with the same
        ' inversion.
        For i = 0 To (UBound(S_A))
            Channel_Data_Byte(UBound(ALL_JQ) + 1 + Address + i) = &H89 - S_A(i)
        Next

        Address = &H440
        ' Nineteen fixed bytes, copied unchanged to &H440 to &H452.
        VOX_TAB = {254, 13, 250, 15, 9, 2, 16, 17, 18, 252, 3, 253, 255, 255, 255, 251, 255, 255, 255}

        For i = 0 To (UBound(VOX_TAB))
            Channel_Data_Byte(Address + i) = VOX_TAB(i)
        Next

        'VOX等级
        Address = &H460
        ' Ten VOX levels and ten matching close values. Only indexes 0 to 8 are recomputed, so
        ' index 9 keeps its initial value: 80 and 114.
        VOX_JQ = {135, 130, 122, 118, 116, 115, 114, 113, 112, 80}
        D_KaiGuan = {135, 134, 125, 122, 119, 118, 117, 116, 115, 114}
        For i = 0 To 8
            ' The level steps down from the level-1 value by (L1 - L9)/9 per index. With 40 and 4,
            ' i = 4 gives 40 - (36*10/9)*4/10 = 40 - 16 = 24; the formula would reach L9 only at i
            ' = 9.
            VOX_JQ(i) = CInt(TextBox调试VOX等级1级.Text - _
              ((TextBox调试VOX等级1级.Text - TextBox调试VOX等级9级.Text) * 10 / 9) * i / 10)
        Next

        ' Index 8 is then set to the level-9 value itself, so in the example it becomes 4 instead
        ' of the computed 8.
        VOX_JQ(8) = TextBox调试VOX等级9级.Text
        'VOX关闭阀值
        For i = 0 To 8
            ' Each close value is its VOX level minus the threshold box, so level 24 with
            ' threshold 3 gives 21. A threshold larger than the level gives a negative value,
            ' which cannot be stored as a byte.
            D_KaiGuan(i) = CInt(VOX_JQ(i) - TextBoxVOX关闭阀值.Text)
        Next

        ' Levels go to &H460 to &H469 and close values to &H470 to &H479.
        For i = 0 To (UBound(VOX_JQ))
            Channel_Data_Byte(Address + i) = VOX_JQ(i)
        Next
        Address = &H470
        For i = 0 To (UBound(D_KaiGuan))
            Channel_Data_Byte(Address + i) = D_KaiGuan(i)
        Next
        '宽带频偏
        Address = &H480
        ' The wide block at &H480 and the narrow block at &H490 each take seven bytes, in the same
        ' field order.
        Channel_Data_Byte(Address) = TextBox宽频偏.Text
        Channel_Data_Byte(Address + 1) = TextBox宽CTC频偏.Text
        Channel_Data_Byte(Address + 2) = TextBox宽DCS频偏.Text
        Channel_Data_Byte(Address + 3) = TextBox宽DTMF幅度.Text
        Channel_Data_Byte(Address + 4) = TextBox宽1750幅度.Text
        Channel_Data_Byte(Address + 5) = TextBox宽4095MHZ频偏.Text
        Channel_Data_Byte(Address + 6) = TextBox宽4550MHZ频偏.Text
        '窄带频偏
        Address = &H490
        Channel_Data_Byte(Address) = TextBox窄频偏.Text
        Channel_Data_Byte(Address + 1) = TextBox窄CTC频偏.Text
        Channel_Data_Byte(Address + 2) = TextBox窄DCS频偏.Text
        Channel_Data_Byte(Address + 3) = TextBox窄DTMF幅度.Text
        Channel_Data_Byte(Address + 4) = TextBox窄1750幅度.Text
        Channel_Data_Byte(Address + 5) = TextBox窄4095MHZ频偏.Text
        Channel_Data_Byte(Address + 6) = TextBox窄4550MHZ频偏.Text
        '频率范围对应脱敏电平  ASSIC码
        Address = &H500
        ' Twenty-six 8-character strings, one per 8-byte row, written from &H500 to &H5CF.
        Desense_Addr = Address
        ReDim STR_TAB(25, 0)
        STR_TAB(0, 0) = " 630 670"
        STR_TAB(1, 0) = " 693 719"
        STR_TAB(2, 0) = " 744 770"
        STR_TAB(3, 0) = " 797 825"
        STR_TAB(4, 0) = " 854 885"
        STR_TAB(5, 0) = " 915 948"
        STR_TAB(6, 0) = " 9741000"
        STR_TAB(7, 0) = "10351072"
        STR_TAB(8, 0) = "11091148"
        STR_TAB(9, 0) = "11881230"
        STR_TAB(10, 0) = "12731318"
        STR_TAB(11, 0) = "13651413"
        STR_TAB(12, 0) = "14621514"
        STR_TAB(13, 0) = "15671598"
        STR_TAB(14, 0) = "16221655"
        STR_TAB(15, 0) = "16791713"
        STR_TAB(16, 0) = "17381773"
        STR_TAB(17, 0) = "17991835"
        STR_TAB(18, 0) = "18621899"
        STR_TAB(19, 0) = "19281966"
        STR_TAB(20, 0) = "19952035"
        STR_TAB(21, 0) = "20652107"
        STR_TAB(22, 0) = "21812257"
        STR_TAB(23, 0) = "22912336"
        STR_TAB(24, 0) = "24182503"
        STR_TAB(25, 0) = "2541    "
        Desense_Tab = STR_TAB

        For i = 0 To UBound(Desense_Tab)
            For j = 0 To 7
                ' Each character goes through GetASCIIIndex. Chars(j) is read for j = 0 to 7, so
                ' every string needs at least 8 characters or the read throws; the last entry is
                ' padded with spaces to meet this.
                Channel_Data_Byte(Desense_Addr + i * 8 + j) = GetASCIIIndex(Desense_Tab(i, 0).Chars(j))
            Next
        Next
        '开机显示菜单
        Address = &H600
        Text_Addr = Address
        ' Thirty-six 8-character rows fill &H600 to &H71F, ending exactly where the table at &H720
        ' begins.
        ReDim STR_TAB(35, 0)
        STR_TAB(0, 0) = " RADIO  "
        STR_TAB(1, 0) = "SAVE ?  "
        STR_TAB(2, 0) = "LOAD ?  "
        STR_TAB(3, 0) = "COTOSE  "
        STR_TAB(4, 0) = "OFF  ON "
        STR_TAB(5, 0) = "MEAUAUTO"
        STR_TAB(6, 0) = "  L   H "
        STR_TAB(7, 0) = "FRCHMR  "
        STR_TAB(8, 0) = "DEL ADD "
        STR_TAB(9, 0) = "120 180 "
        STR_TAB(10, 0) = "WID NAR "
        STR_TAB(11, 0) = "CAR QDT "
        STR_TAB(12, 0) = "10M 30M "
        STR_TAB(13, 0) = " 1H  2H "
        STR_TAB(14, 0) = "  5 6.25"
        STR_TAB(15, 0) = " 10 12.5"
        STR_TAB(16, 0) = " 25  1 S"
        STR_TAB(17, 0) = "1.5S 2 S"
        STR_TAB(18, 0) = "2.5S 3 S"
        STR_TAB(19, 0) = " +   -  "
        STR_TAB(20, 0) = "CAR   QT"
        STR_TAB(21, 0) = "DTMFD/QT"
        STR_TAB(22, 0) = "D#QT    "
        STR_TAB(23, 0) = "LOCKED  "
        STR_TAB(24, 0) = "UNLOCK  "
        STR_TAB(25, 0) = " FUNC   "
        STR_TAB(26, 0) = " NONE   "
        STR_TAB(27, 0) = "  DIS   "
        STR_TAB(28, 0) = "  OK    "
        STR_TAB(29, 0) = "  RED   "
        STR_TAB(30, 0) = " GREEN  "
        STR_TAB(31, 0) = " BLUE   "
        STR_TAB(32, 0) = "ORANGE  "
        STR_TAB(33, 0) = "PURPLE  "
        STR_TAB(34, 0) = " CYAN   "
        STR_TAB(35, 0) = " WHITE  "
        Text_Tab = STR_TAB

        For i = 0 To UBound(Text_Tab)
            For j = 0 To 7
                Channel_Data_Byte(Text_Addr + i * 8 + j) = GetASCIIIndex(Text_Tab(i, 0).Chars(j))
            Next
        Next


        '名称表
        Address = &H720
        Name_Addr = Address
        ' Thirty-six bytes at &H720 to &H743: the values 0 to &H1F in order, then &H21, &H23, &H20
        ' and &H22.
        ReDim OldTAB(35)
        OldTAB(0) = &H0
        OldTAB(1) = &H1
        OldTAB(2) = &H2
        OldTAB(3) = &H3
        OldTAB(4) = &H4
        OldTAB(5) = &H5
        OldTAB(6) = &H6
        OldTAB(7) = &H7
        OldTAB(8) = &H8
        OldTAB(9) = &H9
        OldTAB(10) = &HA
        OldTAB(11) = &HB
        OldTAB(12) = &HC
        OldTAB(13) = &HD
        OldTAB(14) = &HE
        OldTAB(15) = &HF
        OldTAB(16) = &H10
        OldTAB(17) = &H11
        OldTAB(18) = &H12
        OldTAB(19) = &H13
        OldTAB(20) = &H14
        OldTAB(21) = &H15
        OldTAB(22) = &H16
        OldTAB(23) = &H17
        OldTAB(24) = &H18
        OldTAB(25) = &H19
        OldTAB(26) = &H1A
        OldTAB(27) = &H1B
        OldTAB(28) = &H1C
        OldTAB(29) = &H1D
        OldTAB(30) = &H1E
        OldTAB(31) = &H1F
        OldTAB(32) = &H21
        OldTAB(33) = &H23
        OldTAB(34) = &H20
        OldTAB(35) = &H22

        NAME_data = OldTAB
        For i = 0 To UBound(NAME_data)
            Channel_Data_Byte(Name_Addr + i) = NAME_data(i)
        Next
        Address = &H750

        ' 0x750 holds the name table size minus 2, which is 34.
        '---------------------------------------------------------菜单 FLAG表
        Channel_Data_Byte(Address) = UBound(NAME_data) + 1 - 2
        Address = &H751

        ' The channel count is stored in one byte, so CHSUM must be 255 or less.
        Channel_Data_Byte(Address) = CHSUM

        Address = &H752
        ' OldTAB is reused a third time; the literal replaces the array with 36 fixed bytes for
        ' &H752 to &H775, just below the menu names at &H780.
        OldTAB = {3, 9, 10, &H4, &H4, &H2, &H2, &HC7, &H2, &H2, 5, &H33, &H68, 10, 2, 3, &H33, &H33, &H33, 0, 3, 5, &H2, 2, 44, 2, &HC8, 2, 3, 2, 5, 3, 2, 2, 5, 7}

        For i = 0 To UBound(OldTAB)
            Channel_Data_Byte(Address + i) = OldTAB(i)
        Next

        '菜单名称
        Address = &H780
        Menu_Name_Addr = Address
        ' Menu names have six characters but are still laid out every 8 bytes, so bytes 6 and 7 of
        ' each slot are not written and stay 255. The 36 slots cover &H780 to &H89F.
        ReDim STR_TAB(35, 0)
        STR_TAB(0, 0) = "SCAN  "
        STR_TAB(1, 0) = "TOT   "
        STR_TAB(2, 0) = "VOX   "
        STR_TAB(3, 0) = "CAL   "
        STR_TAB(4, 0) = "ROG   "
        STR_TAB(5, 0) = "BEP   "
        STR_TAB(6, 0) = "KY    "
        STR_TAB(7, 0) = "MEM   "
        STR_TAB(8, 0) = "LED   "
        STR_TAB(9, 0) = "POW   "
        STR_TAB(10, 0) = "APO   "
        STR_TAB(11, 0) = "CTSCAN"
        STR_TAB(12, 0) = "DCSCAN"
        STR_TAB(13, 0) = "SQL   "
        STR_TAB(14, 0) = "SAV   "
        STR_TAB(15, 0) = "MODE  "
        STR_TAB(16, 0) = "C     "
        STR_TAB(17, 0) = "R     "
        STR_TAB(18, 0) = "T     "
        STR_TAB(19, 0) = "OFFSET"
        STR_TAB(20, 0) = "SFT   "
        STR_TAB(21, 0) = " STEP "
        STR_TAB(22, 0) = "FMR   "
        STR_TAB(23, 0) = "SCN   "
        STR_TAB(24, 0) = " NAME "
        STR_TAB(25, 0) = "NAM   "
        STR_TAB(26, 0) = "PRI   "
        STR_TAB(27, 0) = "ANI   "
        STR_TAB(28, 0) = "BUS   "
        STR_TAB(29, 0) = "N/W   "
        STR_TAB(30, 0) = "VOXDEY"
        STR_TAB(31, 0) = "STE   "
        STR_TAB(32, 0) = "SCR   "
        STR_TAB(33, 0) = " DTMF "
        STR_TAB(34, 0) = "SQMOD "
        STR_TAB(35, 0) = "LIGHT "
        Menu_Name_Tab = STR_TAB

        For i = 0 To UBound(Menu_Name_Tab)
            For j = 0 To 5
                Channel_Data_Byte(Menu_Name_Addr + i * 8 + j) = GetASCIIIndex(Menu_Name_Tab(i, 0).Chars(j))
            Next
        Next

        '音调频率表
        Address = &H900
        Tone_Freq_Addr = Address
        ' Fifty-two values, stored as two bytes each from &H900 to &H967.
        Tone_Freq = {262, 293, 329, 349, 392, 440, 494, 523, 586, 658, 697, 783, 879, 987, 1045, 1171, 1316, 1393, 1563, 1755, 1971, _
                     440, 485, 531, 576, 621, 667, 712, 757, 803, 848, 893, 939, 984, 1029, 1075, 1120, 1165, 1211, 1256, 1301, _
                     1347, 1392, 1437, 1483, 1528, 1573, 1619, 1664, 1709, 1755, 1800}
        For i = 0 To UBound(Tone_Freq)
            ' Each entry is 6144000 \ value, stored high byte first. For 440 that is 13963, giving
            ' 13963 \ 256 = 54 and 13963 Mod 256 = 139. Integer division binds tighter than Mod,
            ' so the second line takes the remainder of the quotient.
            Channel_Data_Byte(Tone_Freq_Addr + i * 2) = 6144000 \ Tone_Freq(i) \ 256
            Channel_Data_Byte(Tone_Freq_Addr + i * 2 + 1) = 6144000 \ Tone_Freq(i) Mod 256
        Next

        '提示音
        Address = &H980
        Music_Addr1 = Address
        ' The copy reads Temp_TAB right after GetMusicTAB returns and writes Temp_TAB(0) + 2 byte
        ' pairs. This slot is 8 bytes wide, so the whole table fits only while Temp_TAB(0) is 2 or
        ' less; anything longer runs into the next slot until that slot is written.
        GetMusicTAB(Music1, 4, 4)
        For i = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(Music_Addr1 + i * 2) = Temp_TAB(i * 2)
            Channel_Data_Byte(Music_Addr1 + 1 + i * 2) = Temp_TAB(i * 2 + 1)
        Next

        Address = &H988
        Music_Addr2 = Address
        GetMusicTAB(Music2, 4, 4)
        For i = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(Music_Addr2 + i * 2) = Temp_TAB(i * 2)
            Channel_Data_Byte(Music_Addr2 + 1 + i * 2) = Temp_TAB(i * 2 + 1)
        Next

        Address = &H990
        Music_Addr3 = Address
        GetMusicTAB(Music3, 4, 4)
        For i = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(Music_Addr3 + i * 2) = Temp_TAB(i * 2)
            Channel_Data_Byte(Music_Addr3 + 1 + i * 2) = Temp_TAB(i * 2 + 1)
        Next

        Music_Addr4 = &H998
        GetMusicTAB(Music4, 4, 4)
        For i = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(Music_Addr4 + i * 2) = Temp_TAB(i * 2)
            Channel_Data_Byte(Music_Addr4 + 1 + i * 2) = Temp_TAB(i * 2 + 1)
        Next

        Music_Addr5 = &H9A0
        GetMusicTAB(Music5, 4, 4)
        For i = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(Music_Addr5 + i * 2) = Temp_TAB(i * 2)
            Channel_Data_Byte(Music_Addr5 + 1 + i * 2) = Temp_TAB(i * 2 + 1)
        Next

        Music_Addr6 = &H9A8
        GetMusicTAB(Music6, 4, 4)
        For i = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(Music_Addr6 + i * 2) = Temp_TAB(i * 2)
            Channel_Data_Byte(Music_Addr6 + 1 + i * 2) = Temp_TAB(i * 2 + 1)
        Next

        Music_Addr7 = &H9B0
        ' From here the third argument is 1 instead of 4, and the slots are 16 bytes apart, which
        ' holds Temp_TAB(0) up to 6.
        GetMusicTAB(Music7, 4, 1)
        For i = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(Music_Addr7 + i * 2) = Temp_TAB(i * 2)
            Channel_Data_Byte(Music_Addr7 + 1 + i * 2) = Temp_TAB(i * 2 + 1)
        Next

        Music_Addr8 = &H9C0
        GetMusicTAB(Music8, 4, 1)
        For i = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(Music_Addr8 + i * 2) = Temp_TAB(i * 2)
            Channel_Data_Byte(Music_Addr8 + 1 + i * 2) = Temp_TAB(i * 2 + 1)
        Next

        Music_Addr9 = &H9D0
        GetMusicTAB(Music9, 4, 1)
        For i = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(Music_Addr9 + i * 2) = Temp_TAB(i * 2)
            Channel_Data_Byte(Music_Addr9 + 1 + i * 2) = Temp_TAB(i * 2 + 1)
        Next

        Music_Addr10 = &H9E0
        GetMusicTAB(Music10, 4, 1)
        For i = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(Music_Addr10 + i * 2) = Temp_TAB(i * 2)
            Channel_Data_Byte(Music_Addr10 + 1 + i * 2) = Temp_TAB(i * 2 + 1)
        Next

        Music_Addr11 = &H9F0
        GetMusicTAB(Music11, 4, 1)
        For i = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(Music_Addr11 + i * 2) = Temp_TAB(i * 2)
            Channel_Data_Byte(Music_Addr11 + 1 + i * 2) = Temp_TAB(i * 2 + 1)
        Next

        '音阶
        Scale_Addr = &HA00
        ' The scale block is built by hand in the shape the copy loops assume: a header pair whose
        ' first byte is the count (30, then 0), that many entry pairs, and one closing pair.
        Channel_Data_Byte(Scale_Addr + 0) = 30
        Channel_Data_Byte(Scale_Addr + 1 + 0) = 0
        ' The loop bound is read back from the image, so changing the count at offset 0 moves both
        ' the loop end and the closing pair.
        For i = 1 To Channel_Data_Byte(Scale_Addr + 0)
            ' Entry i holds the pair i + 21 and 10, so the first bytes run from 22 to 51.
            Channel_Data_Byte(Scale_Addr + i * 2) = i + 21
            Channel_Data_Byte(Scale_Addr + 1 + i * 2) = 10
        Next
        ' The closing pair 253, 1 sits at offset (30 + 1) * 2 = 62, so the block fills &HA00 to
        ' &HA3F and ends just before the first song slot.
        Channel_Data_Byte(Scale_Addr + (Channel_Data_Byte(Scale_Addr + 0) + 1) * 2) = 253
        Channel_Data_Byte(Scale_Addr + 1 + (Channel_Data_Byte(Scale_Addr + 0) + 1) * 2) = 1

        '乐曲
        Song_Addr1 = &HA40
        ' Songs get 64-byte slots at &HA40, &HA80 and &HAC0, which hold Temp_TAB(0) up to 30; the
        ' second argument differs for each song.
        GetMusicTAB(Song1, 24, 1)
        For i = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(Song_Addr1 + i * 2) = Temp_TAB(i * 2)
            Channel_Data_Byte(Song_Addr1 + 1 + i * 2) = Temp_TAB(i * 2 + 1)
        Next

        Song_Addr2 = &HA80
        GetMusicTAB(Song2, 60, 1)
        For i = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(Song_Addr2 + i * 2) = Temp_TAB(i * 2)
            Channel_Data_Byte(Song_Addr2 + 1 + i * 2) = Temp_TAB(i * 2 + 1)
        Next

        Song_Addr3 = &HAC0
        GetMusicTAB(Song3, 28, 1)
        For i = 0 To Temp_TAB(0) + 1
            Channel_Data_Byte(Song_Addr3 + i * 2) = Temp_TAB(i * 2)
            Channel_Data_Byte(Song_Addr3 + 1 + i * 2) = Temp_TAB(i * 2 + 1)
        Next
    End Sub

End Class
