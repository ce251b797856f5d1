''' <summary>
''' Holds the constants, buffers and flags shared across the program for serial-port programming of
''' the device. The progress dialog reads the mode flags (debugging, debugging type, password write)
''' to pick the start address and progress size of a write, and it checks F_COM_OpenFailed right
''' after starting one. The byte and string tables are lookup lists indexed by stored values.
''' </summary>
Module publicva
#Region "常量定义"
    ''' <summary>
    ''' Also the upper bound of Channel_Data_Byte, so that array holds 8201 bytes, and the progress
    ''' maximum for the F_Debugging_Type write.
    ''' </summary>
    Public Const C_DataTABSum As Integer = 8200
    Public Const C_UART_COM_START As Integer = &HA3
    Public Const C_UART_COM_TURE As Integer = &HA2
    Public Const C_UART_COM_ERROR As Integer = &HA1
    Public Const C_UART_COM_WRITEDATA As Integer = &H55
    Public Const C_UART_COM_READDATA As Integer = &H52
    Public Const C_UART_COM_CLOSE As Integer = &H53
    Public Const C_UART_COM_Restart As Byte = &H1
    Public Const C_UART_COM_NotChanged As Byte = &H0
    Public Const C_UART_COM_TX As Byte = &H2
    Public Const C_UART_COM_RX As Byte = &H3
    ''' <summary>
    ''' Size of each transfer block; progress maxima multiply table bounds by this value of 16.
    ''' </summary>
    Public Const C_UART_RWDATALength As Byte = &H10
    ''' <summary>
    ''' Hex 12C is 300.
    ''' </summary>
    Public Const C_UART_TIMEOUT As Integer = &H12C

    Public Const C_ParrwordAddress As Integer = &HAC
    Public Const C_CHAddress As Integer = &HD40
    Public Const C_FRAddress As Integer = &HD30
    Public Const C_OFFSETAddress As Integer = &HCB8
    Public Const C_CHNameAddress As Integer = &H19C0
    Public Const C_CHSaveTabAddress As Integer = &HCE0
    Public Const C_CHScanAddTabAddress As Integer = &HD00


#End Region

#Region "外部定时中断定时器设置的中断时间计数"
    Public RSR232Time As Integer           '通信超时计时器中断记数
    Public Time_Count As Integer           '外部定时器中断记数，最小单位100毫秒
#End Region

#Region "公共变量"
    Public RSR232Com As Byte                '串口号
    Public Language As String = "en"        '语言 默认英文
    Public Type As String = "KP49"          '类型

    Public F_COM_OpenFailed As Boolean = False  '串口通信结果标志
    Public RSR232Stact As Integer = 0            '串口通信过程记数
    Public F_RSR232_End As Boolean = False       '串口通信过程结束标志
    Public F_None As Boolean = False
    Public Channel_Tabl As String = "Channel_Data"

    Public Rsr232Received_JS As Integer = 1                  '串口接收计数
    ''' <summary>
    ''' A bound of 100 gives 101-byte receive and send buffers, indexes 0 to 100.
    ''' </summary>
    Public Rsr232ReceivedBuffe(100) As Byte
    Public Rsr232ReceivedBuffe_Index As Integer = 0
    Public Rsr232SendBuffe(100) As Byte
    Public DataTAB_Index As Integer = 0
    Public RSR232Page As Byte = &H0              '地址页
    Public RSR232Add As Byte = &H0               '地址
    ''' <summary>
    ''' Starts at one full 16-byte block.
    ''' </summary>
    Public RSR232ByteJS As Byte = C_UART_RWDATALength

#End Region

#Region "程控仪的每个频道的参数 需要写频的所有参数"
    Public ChannelNo As Integer = 0

    Public JianDouValue As Integer = 0

#End Region

#Region "V04的数据内容定义"
    Public Channel_Data_Byte(C_DataTABSum) As Byte
    Public Parrword_Byte_Tab(2) As Byte
    ''' <summary>
    ''' RX list has an extra leading 0, so the same index picks different values: index 1 gives 5
    ''' for TX but 3 for RX.
    ''' </summary>
    Public TX_Alert_Time() As Byte = {3, 5, 10, 20, 30, 60, 120, 240, 255}
    Public RX_Alert_Time() As Byte = {0, 3, 5, 10, 20, 30, 60, 120, 240, 255}
#End Region

    ''' <summary>
    ''' 44 entries: digits at 0–9, letters A–Z at 10–35, then eight symbols ending with a space at
    ''' 43.
    ''' </summary>
    Public ASCII_TAB() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "-", "+", "*", "/", "?", ".", "#", " "}
    ''' <summary>
    ''' Sixteen entries, so any 4-bit value maps to a symbol; e.g. 14 gives "*" and 15 gives "#".
    ''' </summary>
    Public DTMF_Disp_TBL() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "*", "#"}

#Region "首页中DataGridView的修改"
    Public EditCellComboBox As ComboBox '将整个DataGridView中的所有Combox放在一个内存里，显示时调用这个内存
#End Region

#Region "字符到低4位二进制转换系数"
    Public F_KeyPress As Boolean
#End Region

#Region "旧版本读写I2C总线时使用的TAB"
    ''' <summary>
    ''' Each entry is split into a page (value \ 256) and an address (value Mod 256): &amp;H260
    ''' gives page 2, address &amp;H60. With 35 entries UBound is 34, so the debugging progress
    ''' maximum is 34 × 16 = 544.
    ''' </summary>
    Public Debug_I2CAddress_TAB() As Integer = New Integer() {&H80, &HB0, &H260, &H270, &H280, &H290, &H2A0, &H2B0, &H2C0, &H2D0, &H2E0, &H2F0, &H300, &H310, &H320, &H330, &H340, &H350, &H360, &H370, &H380, &H390, &H3A0, &H3B0, &H3C0, &H3D0, &H3E0, &H3F0, &H420, &H430, &H460, &H470, &H480, &H490, &H4A0}
    ''' <summary>
    ''' UBound is 1 here, giving a password-write progress maximum of 16.
    ''' </summary>
    Public Parrword_I2CAddress_TAB() As Integer = New Integer() {&HA0, &HA0}
#End Region

#Region "串口通信时读写的各种状态标志"
    Public COM_Count As UInteger = 0
    Public COM_SelectIndex As UInteger = 0
    Public F_Debugging As Boolean = False
    Public F_Debugging_Type As Boolean = False
    Public F_WriteParrword As Boolean = False
    Public F_ReadParrword As Boolean = False
    Public F_ReadSerialNo As Boolean = False
#End Region

#Region "调试时测试表格"
    Public Temp_TAB(256) As Integer
#End Region

End Module
