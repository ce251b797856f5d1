' Stand-in for System.IO.Ports.SerialPort, built into the program only where the build is not on
' Windows (see src/SMP328U04.vbproj): Mono's class throws from DiscardNull and never raises
' DataReceived. It opens PortName, a device path such as /dev/ttyUSB0 or a pseudo-terminal, as a raw
' byte stream and raises DataReceived from its own reader thread. Only the members Form1 calls.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Threading

Namespace Global.System.IO.Ports

    Public Class SerialDataReceivedEventArgs
        Inherits EventArgs
    End Class

    Public Class SerialPort
        Inherits Component

        Private Declare Function open Lib "libc" (ByVal path As String, ByVal flags As Integer) As Integer
        Private Declare Function read Lib "libc" (ByVal fd As Integer, ByVal buf As Byte(), ByVal count As IntPtr) As IntPtr
        Private Declare Function write Lib "libc" (ByVal fd As Integer, ByVal buf As Byte(), ByVal count As IntPtr) As IntPtr
        Private Declare Function close Lib "libc" (ByVal fd As Integer) As Integer
        Private Const O_RDWR_NOCTTY_NONBLOCK As Integer = &H902

        Private fd As Integer = -1
        ' Each Open starts a new generation; the reader stops once the generation moves on.
        Private Generation As Integer
        Private ReadOnly Received As New Collections.Generic.Queue(Of Byte)
        Private Reader As Thread

        Public Event DataReceived(ByVal sender As Object, ByVal e As SerialDataReceivedEventArgs)

        Public Property PortName As String = "COM1"
        Public Property DtrEnable As Boolean
        Public Property RtsEnable As Boolean
        ''' <summary>While True, 0x00 bytes that arrive are dropped.</summary>
        Public Property DiscardNull As Boolean

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return fd >= 0
            End Get
        End Property

        Public ReadOnly Property BytesToRead As Integer
            Get
                SyncLock Received
                    Return Received.Count
                End SyncLock
            End Get
        End Property

        Public Sub Open()
            If IsOpen Then Throw New InvalidOperationException("The port is already open.")
            Dim handle = open(PortName, O_RDWR_NOCTTY_NONBLOCK)
            If handle < 0 Then Throw New IO.IOException("Cannot open " & PortName)
            ' As a serial driver does on open, bytes left from an earlier session are dropped.
            Dim stale(255) As Byte
            Do While read(handle, stale, New IntPtr(stale.Length)).ToInt32() > 0
            Loop
            SyncLock Received
                Received.Clear()
            End SyncLock
            fd = handle
            Generation += 1
            Reader = New Thread(AddressOf ReadLoop) With {.IsBackground = True}
            Reader.Start(Generation)
        End Sub

        ' A handler still running on the reader thread finishes, and may still write, before the
        ' descriptor is closed.
        Public Sub Close()
            If fd < 0 Then Return
            Generation += 1
            If Thread.CurrentThread IsNot Reader Then Reader.Join(1000)
            close(fd)
            fd = -1
        End Sub

        Public Sub Write(ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer)
            If Not IsOpen Then Throw New InvalidOperationException("The port is closed.")
            Dim data(count - 1) As Byte
            Array.Copy(buffer, offset, data, 0, count)
            write(fd, data, New IntPtr(count))
        End Sub

        Public Function Read(ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer) As Integer
            SyncLock Received
                Dim n = Math.Min(count, Received.Count)
                For i = 0 To n - 1
                    buffer(offset + i) = Received.Dequeue()
                Next
                Return n
            End SyncLock
        End Function

        ' Polls the open descriptor until Close; after bytes arrive, raises DataReceived, and again
        ' while bytes still wait after a handler that took some, as a real line's later pieces would.
        Private Sub ReadLoop(ByVal gen As Object)
            Dim buf(255) As Byte
            Do While Generation = CInt(gen)
                Dim n = read(fd, buf, New IntPtr(buf.Length)).ToInt32()
                If n <= 0 Then
                    Thread.Sleep(2)
                    Continue Do
                End If
                SyncLock Received
                    For i = 0 To n - 1
                        If Not (DiscardNull AndAlso buf(i) = 0) Then Received.Enqueue(buf(i))
                    Next
                End SyncLock
                Dim before As Integer
                Do
                    before = BytesToRead
                    RaiseEvent DataReceived(Me, New SerialDataReceivedEventArgs())
                Loop While Generation = CInt(gen) AndAlso BytesToRead > 0 AndAlso BytesToRead < before
            Loop
        End Sub
    End Class
End Namespace
