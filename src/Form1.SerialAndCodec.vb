' Runs the serial exchange with the connected device and converts between raw bytes of the
' Channel_Data_Byte image and the text the form shows. The DataReceived handler is a state machine
' in RSR232Stact: a one-byte handshake reply, then the password check, then a run of read or write
' frames built from RSR232Com, RSR232Page, RSR232Add and RSR232ByteJS, until F_RSR232_End is set.
' Each step sets Rsr232Received_JS, the number of bytes the next event must find waiting, and
' Rsr232ReceivedBuffe_Index, where they are stored. The remaining functions encode and decode
' frequencies, tone and DCS codes, names, channel bitmaps and melodies at given offsets of
' Channel_Data_Byte.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "串口通讯"
    ''' <summary>
    ''' 串口部分
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Dim S As Integer
        Dim Tempb As Boolean
        Dim TempXOR As Byte
        ' Once the end flag is set, later events are ignored, so bytes still arriving cannot
        ' restart the exchange.
        If F_RSR232_End = True Then Exit Sub
        ' Nothing is read until the whole expected reply is buffered; a partial reply stays in the
        ' port and is read on a later event.
        If SerialPort1.BytesToRead >= Rsr232Received_JS Then
            SerialPort1.Read(Rsr232ReceivedBuffe, Rsr232ReceivedBuffe_Index, Rsr232Received_JS)
            Select Case RSR232Stact
                Case 0
                    ' State 0 waits for the one-byte handshake reply: an acknowledge moves on to
                    ' the password, an error byte restarts the handshake.
                    If Rsr232ReceivedBuffe(0) = C_UART_COM_TURE Then
                        RSR232Time = C_UART_TIMEOUT
                        RSR232Stact = 1
                        ' The password reply is collected as 18 bytes; DiscardNull drops zero
                        ' bytes from the input while it is read and is turned off before data
                        ' frames, whose payload may hold zeros.
                        Rsr232Received_JS = 18
                        SerialPort1.DiscardNull = True
                        ' Password frame is three bytes from Get_Parrword followed by the byte
                        ' Get_XOR returns for those three, four bytes in all.
                        Rsr232SendBuffe(0) = Parrword_Byte_Tab(0)
                        Rsr232SendBuffe(1) = Parrword_Byte_Tab(1)
                        Rsr232SendBuffe(2) = Parrword_Byte_Tab(2)
                        Rsr232SendBuffe(3) = Get_XOR(Rsr232SendBuffe, 3)
                        SerialPort1.Write(Rsr232SendBuffe, 0, 4)
                    ElseIf Rsr232ReceivedBuffe(0) = C_UART_COM_ERROR Then
                        Rsr232Received_JS = 1
                        UART_Send_COM_START()
                    End If
                Case 1
                    Tempb = False
                    TempXOR = Get_XOR(Rsr232ReceivedBuffe, Rsr232Received_JS - 1)
                    ' S is still 0 here, so only the first byte of the 18-byte reply decides
                    ' whether the password was accepted.
                    If Rsr232ReceivedBuffe(S) <> C_UART_COM_TURE Then
                        Tempb = True
                    Else
                        Tempb = False
                    End If
                    If Tempb = True Then
                        Timer1.Enabled = False
                        Select Case Language
                            Case "en"
                                MsgBox("Parrword Error,Failed to respond, please try again!!!", vbExclamation, Type)
                            Case "zh-CHS"
                                MsgBox("写频密码错误，请重输或检测线路!!!", vbExclamation, Type)
                        End Select
                        RSR232_OverTime_Exit()
                    Else
                        RSR232Time = C_UART_TIMEOUT
                        RSR232Stact = 2
                        SerialPort1.DiscardNull = False
                        ' Every frame starts with command, page, address and byte count; the
                        ' device address is page*256+address, so page 1, address &H20 gives offset
                        ' 288 in Channel_Data_Byte.
                        Rsr232SendBuffe(0) = RSR232Com
                        Rsr232SendBuffe(1) = RSR232Page
                        Rsr232SendBuffe(2) = RSR232Add
                        Rsr232SendBuffe(3) = RSR232ByteJS
                        ' JianDouValue grows by the frame's byte count each time a frame goes out.
                        JianDouValue = JianDouValue + RSR232ByteJS
                        Select Case RSR232Com
                            Case C_UART_COM_WRITEDATA
                                Rsr232Received_JS = 1
                                ' Write frame layout is header, count data bytes copied from the
                                ' image, then the Get_XOR byte; with count 16 that is 4+16+1 = 21
                                ' bytes.
                                For S = 0 To Rsr232SendBuffe(3) - 1
                                    Rsr232SendBuffe(S + 4) = Channel_Data_Byte(Rsr232SendBuffe(1) * 256 + Rsr232SendBuffe(2) + S)
                                Next S
                                Rsr232SendBuffe(Rsr232SendBuffe(3) + 4) = Get_XOR(Rsr232SendBuffe, Rsr232SendBuffe(3) + 4)
                                SerialPort1.Write(Rsr232SendBuffe, 0, Rsr232SendBuffe(3) + 4 + 1)
                                ' Get_RSR232_Address runs only after the frame has been built from
                                ' the current page, address and count.
                                Get_RSR232_Address()
                            Case C_UART_COM_READDATA
                                Rsr232Received_JS = 1
                                Rsr232SendBuffe(4) = Get_XOR(Rsr232SendBuffe, 4)
                                SerialPort1.Write(Rsr232SendBuffe, 0, 5)
                                Get_RSR232_Address()
                        End Select
                    End If
                ' State 2 repeats until the end flag stops it; each write gets a one-byte reply,
                ' each read a two-stage reply.
                Case 2
                    SerialPort1.DiscardNull = False
                    Select Case RSR232Com
                        Case C_UART_COM_WRITEDATA
                            Select Case Rsr232ReceivedBuffe(0)
                                ' An acknowledge sends the next write frame; its header is copied
                                ' before Get_RSR232_Address runs, and if that call sets the end
                                ' flag the frame is dropped unsent.
                                Case C_UART_COM_TURE
                                    RSR232Time = C_UART_TIMEOUT
                                    JianDouValue = JianDouValue + RSR232ByteJS
                                    SerialPort1.DiscardNull = False
                                    Rsr232Received_JS = 1
                                    Rsr232SendBuffe(0) = RSR232Com
                                    Rsr232SendBuffe(1) = RSR232Page
                                    Rsr232SendBuffe(2) = RSR232Add
                                    Rsr232SendBuffe(3) = RSR232ByteJS
                                    Get_RSR232_Address()
                                    If F_RSR232_End = True Then Exit Sub
                                    For S = 0 To Rsr232SendBuffe(3) - 1
                                        Rsr232SendBuffe(S + 4) = Channel_Data_Byte(Rsr232SendBuffe(1) * 256 + Rsr232SendBuffe(2) + S)
                                    Next S
                                    ' Inside the channel area, from C_CHAddress to the start of
                                    ' the last 16-byte channel record, a block whose first four
                                    ' bytes are all FF is sent with count 1, so a 16-byte empty
                                    ' channel goes out as a 6-byte frame.
                                    If (Rsr232SendBuffe(1) * 256 + Rsr232SendBuffe(2)) >= C_CHAddress Then
                                        If (Rsr232SendBuffe(1) * 256 + Rsr232SendBuffe(2)) <= (C_CHAddress + (CHSUM - 1) * 16) Then
                                            If System.BitConverter.ToString(Rsr232SendBuffe, 4, 4) = "FF-FF-FF-FF" Then Rsr232SendBuffe(3) = 1
                                        End If
                                    End If
                                    Rsr232SendBuffe(Rsr232SendBuffe(3) + 4) = Get_XOR(Rsr232SendBuffe, Rsr232SendBuffe(3) + 4)
                                    SerialPort1.Write(Rsr232SendBuffe, 0, Rsr232SendBuffe(3) + 4 + 1)
                                ' On an error reply the previous frame, still in the send buffer
                                ' with its own count, is sent again unchanged.
                                Case C_UART_COM_ERROR
                                    SerialPort1.Write(Rsr232SendBuffe, 0, Rsr232SendBuffe(3) + 4 + 1)
                            End Select
                        Case C_UART_COM_READDATA
                            Select Case Rsr232ReceivedBuffe(0)
                                ' A read reply arrives in two stages: first the single leading
                                ' &H55, then count+4 more bytes stored from index 1, so index 0
                                ' still holds &H55 and this case matches again.
                                Case &H55
                                    RSR232Time = C_UART_TIMEOUT
                                    If Rsr232Received_JS = 1 Then
                                        Rsr232Received_JS = Rsr232SendBuffe(3) + 4
                                        Rsr232ReceivedBuffe_Index = 1
                                    Else
                                        ' Second stage: bytes 1 to 3 are the echoed page, address
                                        ' and count, and the data from index 4 is copied to the
                                        ' image at the address the reply names.
                                        Rsr232ReceivedBuffe_Index = 0
                                        JianDouValue = JianDouValue + RSR232ByteJS
                                        For S = 0 To Rsr232ReceivedBuffe(3) - 1
                                            Channel_Data_Byte(Rsr232ReceivedBuffe(1) * 256 + Rsr232ReceivedBuffe(2) + S) = Rsr232ReceivedBuffe(4 + S)
                                        Next S
                                        Rsr232SendBuffe(0) = RSR232Com
                                        Rsr232SendBuffe(1) = RSR232Page
                                        Rsr232SendBuffe(2) = RSR232Add
                                        Rsr232SendBuffe(3) = RSR232ByteJS
                                        Get_RSR232_Address()
                                        If F_RSR232_End = True Then Exit Sub
                                        ' Back to expecting the one-byte &H55 start of the next
                                        ' reply.
                                        Rsr232Received_JS = 1
                                        Rsr232SendBuffe(4) = Get_XOR(Rsr232SendBuffe, 4)
                                        SerialPort1.Write(Rsr232SendBuffe, 0, 5)
                                    End If
                                ' On an error reply the same 5-byte read request is sent again.
                                Case C_UART_COM_ERROR
                                    SerialPort1.Write(Rsr232SendBuffe, 0, 5)
                            End Select
                    End Select
            End Select
        End If
    End Sub
#End Region
#Region "Get_Freq"
    ''' <summary>
    ''' Returns an empty string unless the big-endian value lies strictly between MinFreq and
    ''' MaxFreq, else the value divided by 1,000,000 in 000.00000 form.
    ''' </summary>
    Function Channel_Freq(ByVal Address As Integer)
        Dim Tempi As Integer
        Dim Temp_TAB(3) As Byte
        Dim Temp_Value As Double
        Dim Temp_string As String
        Temp_Value = 0
        Temp_string = ""
        ' Bytes are reversed so BitConverter.ToUInt32 on a little-endian host reads them
        ' big-endian: 08 A4 86 40 gives 145000000, shown as 145.00000.
        For Tempi = 0 To 3
            Temp_TAB(3 - Tempi) = Channel_Data_Byte(Address + Tempi)
        Next
        Temp_Value = BitConverter.ToUInt32(Temp_TAB, 0)

        If MaxFreq > Temp_Value Then
            If Temp_Value > MinFreq Then
                Temp_Value = Temp_Value / 1000000
                Temp_string = String.Format("{0:000.00000}", Temp_Value)
            Else
                Temp_string = ""
            End If
        Else
            Temp_string = ""
        End If
        Channel_Freq = Temp_string
    End Function
    ''' <summary>
    ''' Same decoding as Channel_Freq, but the lower bound SFTMinFreq is inclusive and out-of-range
    ''' values show as 000.00000 instead of empty.
    ''' </summary>
    Function SFT_Freq(ByVal Address As Integer)
        Dim Tempi As Integer
        Dim Temp_TAB(3) As Byte
        Dim Temp_Value As Double
        Dim Temp_string As String
        Temp_Value = 0
        Temp_string = ""
        For Tempi = 0 To 3
            Temp_TAB(3 - Tempi) = Channel_Data_Byte(Address + Tempi)
        Next
        Temp_Value = BitConverter.ToUInt32(Temp_TAB, 0)
        If SFTMaxFreq > Temp_Value Then
            If Temp_Value >= SFTMinFreq Then
                Temp_Value = Temp_Value / 1000000
                Temp_string = String.Format("{0:000.00000}", Temp_Value)
            Else
                Temp_string = "000.00000"
            End If
        Else
            Temp_string = "000.00000"
        End If
        SFT_Freq = Temp_string
    End Function
    ''' <summary>
    ''' Builds a name from six bytes looked up in ASCII_TAB; a byte past the end of the table adds
    ''' nothing, so the result can be shorter than six characters.
    ''' </summary>
    Function Channel_Name(ByVal Address As Integer)
        Dim Tempi As Integer
        Dim Temp_string As String
        Temp_string = ""
        For Tempi = 0 To 5
            If Channel_Data_Byte(Tempi + Address) > UBound(ASCII_TAB) Then
                Temp_string = Temp_string + ""
            Else
                Temp_string = Temp_string + ASCII_TAB(Channel_Data_Byte(Tempi + Address))
            End If
        Next
        Channel_Name = Temp_string
    End Function
    ''' <summary>
    ''' Two bytes are turned into hex text such as "03E8"; FF FF shows Temp_Name, bit &amp;H20 of
    ''' the first byte marks a DCS code, otherwise it is a tone in tenths.
    ''' </summary>
    Function CTCSS_DCS_Freq(ByVal Address As Integer, ByVal Temp_Name As String)
        Dim Tempi As Integer
        Dim Temp_TAB(0) As Byte
        Dim Temp_string As String
        Dim Temp_Value As Double
        Temp_string = ""
        For Tempi = 0 To 1
            Temp_TAB(0) = Channel_Data_Byte(Address + Tempi)
            Temp_string = Temp_string + System.BitConverter.ToString(Temp_TAB)
        Next
        '-------------------------------2017-05-24  修改空频率表现方法---前景------------ 
        If "FFFF" = Temp_string Then
            Temp_string = Temp_Name
        Else
            ''使用十六进制表现
            If Channel_Data_Byte(Address) And &H20 Then
                ' DCS keeps the low 9 bits and puts their octal digits into an Integer: bytes 28
                ' 13 give 19, octal "23", shown as D023N because bit &H80 is clear; with it set
                ' the suffix is I.
                Temp_Value = CLng("&H" & Temp_string) And &H1FF&
                Tempi = Oct(Temp_Value)
                If Channel_Data_Byte(Address) And &H80 Then
                    Temp_string = "D" & String.Format("{0:D3}", Tempi) & "I"
                Else
                    Temp_string = "D" & String.Format("{0:D3}", Tempi) & "N"
                End If
            Else
                ' Tone path: 03 E8 is 1000, shown as 100.0.
                Temp_Value = CDbl("&H" & Temp_string) / 10
                Temp_string = String.Format("{0:###.0}", Temp_Value)
            End If
            '-------------------------------2017-05-24  修改空频率表现方法---后景-------
        End If
        CTCSS_DCS_Freq = Temp_string
    End Function
#End Region
#Region "Set_Freq"
    ''' <summary>
    ''' Inverse of Channel_Freq: 145.0 becomes 145000000 and is stored big-endian as 08 A4 86 40;
    ''' CUInt rounds and throws OverflowException for negative or too-large values.
    ''' </summary>
    Sub Channel_Freq_Write(ByVal Address As Integer, ByVal Temp_Value As Double)
        Dim Temp_Double As UInt32
        Dim Temp_TAB() As Byte
        Temp_Double = CUInt(Temp_Value * 1000000)
        Temp_TAB = BitConverter.GetBytes(Temp_Double)
        Channel_Data_Byte(Address + 0) = Temp_TAB(3)
        Channel_Data_Byte(Address + 1) = Temp_TAB(2)
        Channel_Data_Byte(Address + 2) = Temp_TAB(1)
        Channel_Data_Byte(Address + 3) = Temp_TAB(0)
    End Sub
    ''' <summary>
    ''' Same encoding as Channel_Freq_Write, for the values SFT_Freq reads.
    ''' </summary>
    Sub SFT_Freq_Write(ByVal Address As Integer, ByVal Temp_Value As Double)
        Dim Temp_Double As UInt32
        Dim Temp_TAB() As Byte
        Temp_Double = CUInt(Temp_Value * 1000000)
        Temp_TAB = BitConverter.GetBytes(Temp_Double)
        Channel_Data_Byte(Address + 0) = Temp_TAB(3)
        Channel_Data_Byte(Address + 1) = Temp_TAB(2)
        Channel_Data_Byte(Address + 2) = Temp_TAB(1)
        Channel_Data_Byte(Address + 3) = Temp_TAB(0)
    End Sub
    ''' <summary>
    ''' Inverse of CTCSS_DCS_Freq: numbers are stored as tenths big-endian, "Dxxx" codes as octal,
    ''' and any other text as the empty marker FF FF.
    ''' </summary>
    Sub CTCSS_DCS_Freq_Write(ByVal Address As Integer, ByVal Temp_string As String)
        Dim Temp_Value As UInt32
        Dim Temp_TAB() As Byte
        If IsNumeric(Temp_string) Then
            ' "100.0" becomes 1000 and is stored as 03 E8 from the low two bytes.
            Temp_Value = CUInt(CDbl(Temp_string) * 10)
            Temp_TAB = BitConverter.GetBytes(Temp_Value)
            Channel_Data_Byte(Address + 0) = Temp_TAB(1)
            Channel_Data_Byte(Address + 1) = Temp_TAB(0)
        Else
            If "D" = Temp_string.Substring(0, 1) Then
                Temp_Value = CUInt(Temp_string.Substring(1, 3))
                Channel_Data_Byte(Address + 1) = ((CLng("&H" & Hex("&O" & CStr(Temp_Value))) And &HFF&))
                Channel_Data_Byte(Address + 0) = ((CLng("&H" & Hex("&O" & CStr(Temp_Value))) And &HFF00&) >> 8)
                If "N" = Temp_string.Substring(4, 1) Then
                    Channel_Data_Byte(Address + 0) = Channel_Data_Byte(Address + 0) + &H28
                Else
                    Channel_Data_Byte(Address + 0) = Channel_Data_Byte(Address + 0) + &HA8
                End If
            Else
                Channel_Data_Byte(Address + 1) = &HFF
                Channel_Data_Byte(Address + 0) = &HFF
            End If
        End If
    End Sub
#End Region
#Region "BYTE Flag"

    ''' <summary>
    ''' Maps zero to 0 and any other value to 1.
    ''' </summary>
    Function Get_Flag(ByVal i As Byte)
        If i = 0 Then i = 0 Else i = 1
        Get_Flag = i
    End Function
    ''' <summary>
    ''' Returns 0 when both frequencies match, 1 when transmit is above receive and 2 when it is
    ''' below.
    ''' </summary>
    Function Get_SFT_Flag(ByVal RxFreq As Double, ByVal TxFreq As Double)
        If RxFreq = TxFreq Then
            Get_SFT_Flag = 0
        ElseIf TxFreq > RxFreq Then
            Get_SFT_Flag = 1
        Else
            Get_SFT_Flag = 2
        End If
    End Function

    ''' <summary>
    ''' Fills the three password bytes sent by the serial handler, either a fixed set when
    ''' F_ReadParrword is on or the first three bytes of the textbox text.
    ''' </summary>
    Sub Get_Parrword()
        Dim S As Integer
        Dim Temp_b() As Byte
        If F_ReadParrword = True Then
            Parrword_Byte_Tab(0) = &H35
            Parrword_Byte_Tab(1) = &H32
            Parrword_Byte_Tab(2) = &H30
        Else
            Temp_b = System.Text.Encoding.Default.GetBytes(TextBox写频密码.Text)
            For S = 0 To 2
                ' Missing bytes are padded with FF, so a two-character password becomes its two
                ' bytes followed by FF.
                If S > UBound(Temp_b) Then
                    Parrword_Byte_Tab(S) = &HFF
                Else
                    Parrword_Byte_Tab(S) = Temp_b(S)
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Searches ASCII_TAB for an entry whose first character has code Temp and returns its index,
    ''' or &amp;HFF if none matches.
    ''' </summary>
    Function GetASCIINum(ByVal Temp As Byte)
        Dim Tempi As Integer
        For Tempi = 0 To UBound(ASCII_TAB)
            If Asc(ASCII_TAB(Tempi)) = Temp Then
                Return Tempi
            End If
        Next
        Return &HFF
    End Function
    ''' <summary>
    ''' Like GetASCIINum but compares whole strings; &amp;HFF means not found.
    ''' </summary>
    Function GetASCIIIndex(ByVal TEMP_String As String)
        Dim Tempi As Integer
        For Tempi = 0 To UBound(ASCII_TAB)
            If TEMP_String = ASCII_TAB(Tempi) Then
                Return Tempi
            End If
        Next
        Return &HFF
    End Function

    ''' <summary>
    ''' Returns the index in DTMF_Disp_TBL whose first character has code Temp, or &amp;HFF when
    ''' none matches.
    ''' </summary>
    Function GetDTMFNum(ByVal Temp As Byte)
        Dim Tempi As Integer
        For Tempi = 0 To UBound(DTMF_Disp_TBL)
            If Asc(DTMF_Disp_TBL(Tempi)) = Temp Then
                Return Tempi
            End If
        Next
        Return &HFF
    End Function
    ''' <summary>
    ''' One bit per channel, highest bit first: channel 10 is byte Address+1, mask &amp;H20; COM
    ''' values other than the two handled change nothing.
    ''' </summary>
    Sub CHStatus_Write(ByVal CHNo As Integer, ByVal COM As String, ByVal Address As Integer)
        Dim temp() As Byte
        temp = New Byte() {&H80, &H40, &H20, &H10, &H8, &H4, &H2, &H1}     '0 1 2 3 4 5 6 7   
        Address = Address + (CHNo >> 3)
        If COM = "删除" Then
            Channel_Data_Byte(Address) = Channel_Data_Byte(Address) And (Not (temp((CHNo) And 7)))
        ElseIf COM = "添加" Then
            Channel_Data_Byte(Address) = Channel_Data_Byte(Address) Or (temp((CHNo) And 7))
        End If
    End Sub
    ''' <summary>
    ''' Reads the same bit layout as CHStatus_Write and returns 1 if set, 0 otherwise.
    ''' </summary>
    Function CHStatus_Read(ByVal CHNo As Integer, ByVal Address As Integer)
        Dim temp() As Byte
        temp = New Byte() {&H80, &H40, &H20, &H10, &H8, &H4, &H2, &H1}     '0 1 2 3 4 5 6 7   
        Address = Address + (CHNo >> 3)
        If Channel_Data_Byte(Address) And temp((CHNo) And 7) Then
            Return 1
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Packs a melody into Temp_TAB: entry 0 is the note count, entry 1 MuteDelay, then a pitch and
    ''' duration pair per note, ending with FF or 254 and then FF; the string must contain a "0" or
    ''' "@", the only places parsing stops.
    ''' </summary>
    Sub GetMusicTAB(ByVal TEMP_String As String, ByVal TONEDelay As Integer, ByVal MuteDelay As Integer)
        Dim Tempb As Integer, Tempi As Integer
        Dim Tempj As Integer
        Tempi = 0
        Tempj = 2
        Tempb = 0
        While True
            If TEMP_String(Tempi) = "|" Then Tempi = Tempi + 1
            If TEMP_String(Tempi) = "0" Or TEMP_String(Tempi) = "@" Then
                Temp_TAB(0) = Tempb
                Temp_TAB(1) = MuteDelay
                If TEMP_String(Tempi) = "0" Then
                    Temp_TAB(Tempj) = &HFF
                Else
                    Temp_TAB(Tempj) = 254
                End If
                Temp_TAB(Tempj + 1) = &HFF
                Exit Sub
            End If
            ' Digits 1 to 7 are notes: followed by "," they give pitch 0-6, by an apostrophe
            ' 14-20, otherwise 7-13.
            If (Asc(TEMP_String(Tempi)) > &H30 And (Asc(TEMP_String(Tempi))) < &H38) Then
                Tempb = Tempb + 1
                Select Case TEMP_String(Tempi + 1)
                    Case ","c
                        Temp_TAB(Tempj) = Asc(TEMP_String(Tempi)) - &H30 - 1
                        Tempi = Tempi + 2
                    Case "'"c
                        Temp_TAB(Tempj) = Asc(TEMP_String(Tempi)) - &H30 + 14 - 1
                        Tempi = Tempi + 2
                    Case Else
                        Temp_TAB(Tempj) = Asc(TEMP_String(Tempi)) - &H30 + 7 - 1
                        Tempi = Tempi + 1
                End Select
                Tempj = Tempj + 1
            End If
            ' Each note's duration starts at TONEDelay and is changed by any following "-" (add
            ' TONEDelay), "_" (halve) or "." (add half).
            Temp_TAB(Tempj) = TONEDelay
            GoTo J1 '-------------------UP  
J0:         '-------------------DOWN-----------------------
            Select Case TEMP_String(Tempi)
                Case "-"c
                    Temp_TAB(Tempj) = Temp_TAB(Tempj) + TONEDelay
                Case "_"c
                    Temp_TAB(Tempj) = Temp_TAB(Tempj) / 2
                Case "."c
                    Temp_TAB(Tempj) = Temp_TAB(Tempj) + Temp_TAB(Tempj) / 2
            End Select
            Tempi = Tempi + 1
J1:
            If TEMP_String(Tempi) = "-" Or TEMP_String(Tempi) = "_" Or TEMP_String(Tempi) = "." Then GoTo J0
            ' Example: "1,2-|0" with TONEDelay 10 and MuteDelay 5 yields 2, 5, 0, 10, 8, 20, FF,
            ' FF.
            Tempj = Tempj + 1
        End While
    End Sub
#End Region
End Class
