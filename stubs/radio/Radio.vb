' Stand-in for the SMP-328 radio, which these machines lack: it answers the programming protocol as
' the program speaks it over one end of a pseudo-terminal pair and keeps the radio's memory (8208
' bytes, 0xFF where never written) in a file, loaded at start and saved after each write.
'   mono Radio.exe /tmp/radio memory.bin
Imports System.IO

Module Radio
    Const Size As Integer = 8208
    Dim Memory(Size - 1) As Byte
    Dim MemoryFile As String
    ' Separate streams: Mono's FileStream writes a read-ahead byte back out when one stream does both.
    Dim PortIn, PortOut As FileStream

    Sub Main(ByVal args As String())
        MemoryFile = args(1)
        For i = 0 To Size - 1
            Memory(i) = &HFF
        Next
        If File.Exists(MemoryFile) Then File.ReadAllBytes(MemoryFile).CopyTo(Memory, 0)
        PortIn = New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        PortOut = New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Dim inSession = False
        Do
            Dim command = Take(1)(0)
            If command = &HA3 Then
                ' A wake-up byte, wherever a frame should start, begins a new session.
                Send(&HA2)
                inSession = Login()
            ElseIf inSession Then
                inSession = Frame(command)
            End If
        Loop
    End Sub

    ' Three password bytes and their XOR; the 18-byte reply starts with 0xA2 when they are accepted:
    ' no password is stored (FF FF FF), they match it, or they are the read-password code "520".
    Function Login() As Boolean
        Dim pw = Take(4)
        Dim stored = New Byte() {Memory(&HAC), Memory(&HAD), Memory(&HAE)}
        Dim ok = stored.All(Function(b) b = &HFF) OrElse stored.SequenceEqual(pw.Take(3)) OrElse
                 pw.Take(3).SequenceEqual(New Byte() {&H35, &H32, &H30})
        Dim reply = New Byte(17) {}
        For i = 1 To 17
            reply(i) = &H20
        Next
        reply(0) = If(ok, CByte(&HA2), CByte(&HA1))
        Send(reply)
        Return ok
    End Function

    ' Read 0x52, write 0x55 and close 0x53 frames: command, page, address, count, [data], XOR.
    Function Frame(ByVal command As Byte) As Boolean
        Dim head = Take(3)
        Dim at = head(0) * 256 + head(1)
        Dim n As Integer = head(2)
        Select Case command
            Case &H52
                Take(1)
                Dim reply = New Byte() {&H55, head(0), head(1), head(2)}.Concat(Memory.Skip(at).Take(n)).ToList()
                reply.Add(Check(reply))
                Send(reply.ToArray())
            Case &H55
                Dim data = Take(n)
                Dim sum = Take(1)(0)
                If Check(New Byte() {command}.Concat(head).Concat(data)) <> sum Then
                    Send(&HA1)
                Else
                    data.CopyTo(Memory, at)
                    File.WriteAllBytes(MemoryFile, Memory)
                    Send(&HA2)
                End If
            Case &H53
                Take(n + 1)
                File.WriteAllBytes(MemoryFile, Memory)
                Return False
        End Select
        Return True
    End Function

    Function Check(ByVal bytes As IEnumerable(Of Byte)) As Byte
        Dim x As Byte = 0
        For Each b In bytes
            x = x Xor b
        Next
        Return x
    End Function

    Function Take(ByVal n As Integer) As Byte()
        Dim buf(n - 1) As Byte
        Dim got = 0
        Do While got < n
            Dim r = PortIn.Read(buf, got, n - got)
            If r <= 0 Then End
            got += r
        Loop
        Return buf
    End Function

    Sub Send(ParamArray bytes() As Byte)
        PortOut.Write(bytes, 0, bytes.Length)
        PortOut.Flush()
    End Sub
End Module
