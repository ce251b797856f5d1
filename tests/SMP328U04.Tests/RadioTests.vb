Imports System.Diagnostics
Imports System.IO

' Starts socat's pseudo-terminal pair and the stand-in radio on one end; the program's port is the
' other end.
Public Class RadioLink
    Implements IDisposable
    ' Names of this run's own, so that a pair left by an earlier run cannot take them away.
    Public Shared ReadOnly Port As String = "/tmp/smp328-port-" & Process.GetCurrentProcess().Id
    Private Shared ReadOnly RadioEnd As String = "/tmp/smp328-radio-" & Process.GetCurrentProcess().Id
    Public ReadOnly MemoryFile As String = RadioEnd & ".bin"
    Private ReadOnly Socat, Radio As Process

    Public Sub New()
        ' socat links two pseudo-terminals at Port and RadioEnd; raw with echo=0 passes every byte
        ' through unchanged and never echoes a frame back to its sender.
        Socat = Process.Start("socat", "pty,link=" & Port & ",raw,echo=0 pty,link=" & RadioEnd & ",raw,echo=0")
        ' Process.Start returns before socat has made the links, so this polls every 50 ms until
        ' both exist.
        Do Until File.Exists(Port) AndAlso File.Exists(RadioEnd)
            Threading.Thread.Sleep(50)
        Loop
        ' The radio's build output is found from the test assembly's folder five levels up, so
        ' Radio.exe must be built before the tests run.
        Dim exe = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(RadioLink).Assembly.Location), "../../../../../stubs/radio/bin/Debug/net48/Radio.exe"))
        ' Mono runs it with the radio end as args(0) and the memory file as args(1), the order in
        ' which Radio.Main reads them.
        Radio = Process.Start("mono", """" & exe & """ " & RadioEnd & " " & MemoryFile)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deleting the memory file means a later fixture starts from an all-0xFF memory, which the
        ' radio treats as no stored password.
        Radio.Kill()
        Socat.Kill()
        File.Delete(MemoryFile)
    End Sub
End Class

' Reading and writing the radio, through Form1 and its dialogs as the program joins them, against the stand-in radio.
Public Class RadioTests
    Implements IClassFixture(Of RadioLink)
    ''' <summary>
    ''' IClassFixture hands every test in this class the same RadioLink, so the radio's memory,
    ''' password included, carries over from one test to the next.
    ''' </summary>
    Private ReadOnly Link As RadioLink

    Public Sub New(ByVal link As RadioLink)
        Me.Link = link
    End Sub

    ' Opens a read or write dialog through open, presses its Start button as a user does, and waits
    ' for the transfer to close it; message boxes on the way are closed and recorded in Ui.Closed.
    Private Shared Sub Transfer(ByVal open As Action, ByVal dialog As Form, ByVal start As Button, Optional ByVal stopAfter As Integer = 0)
        Dim f = Ui.Form1()
        f.SerialPort1.PortName = RadioLink.Port
        ' A WinForms timer ticks on the UI thread, so its clicks interleave with the dialog's own
        ' DoEvents loops rather than racing them.
        Dim t As New System.Windows.Forms.Timer With {.Interval = 20}
        Dim started = False
        AddHandler t.Tick, Sub()
                               ' Start waits until the dialog has faded in. The write dialog's
                               ' Shown handler raises Opacity in 0.1 steps, and a threshold of 0.9
                               ' does not depend on ten float additions landing exactly on 1.0.
                               If Not started AndAlso dialog.Visible AndAlso dialog.Opacity >= 0.9 Then
                                   started = True
                                   start.PerformClick()
                               ElseIf stopAfter > 0 AndAlso SMP328U04.publicva.JianDouValue >= stopAfter Then
                                   stopAfter = 0
                                   DirectCast(dialog.Controls("Button2"), Button).PerformClick()
                               End If
                           End Sub
        Ui.Closed.Clear()
        t.Start()
        Try
            Ui.Closing(open, dialog)
        Finally
            ' Disposing in Finally stops the timer even when open throws, so no later tick can
            ' click a dialog belonging to another test.
            t.Dispose()
        End Try
    End Sub

    Private Shared Function ReadDialog() As SMP328U04.读频提示框
        ' These return My.Forms' default instances, the same objects Form1 shows, so the buttons
        ' pressed are the ones on screen.
        Return SMP328U04.My.MyProject.Forms.读频提示框
    End Function

    Private Shared Function WriteDialog() As SMP328U04.写频提示框
        Return SMP328U04.My.MyProject.Forms.写频提示框
    End Function

    <Fact>
    Public Sub WriteThenReadBackIntoABlankForm()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   f.新建NToolStripMenuItem.PerformClick()
                   ' The empty write password relies on the shared radio still having no stored
                   ' password, the FF FF FF that Login accepts.
                   f.TextBox写频密码.Text = ""
                   FormTests.Type(f, 0, 0, "435.00000")
                   FormTests.Type(f, 0, 150, "446.50000")
                   f.DataGridView1.Item("Column亚音频编码", 150).Value = "D023I"
                   f.ComboBox声控增益.SelectedIndex = 4
                   f.CheckBox省电.Checked = False
                   f.ComboBox数码间隔时间.SelectedIndex = 25
                   f.TextBoxPTTID.Text = "123AB"
                   Transfer(Sub() f.写频WToolStripMenuItem.PerformClick(), WriteDialog(), WriteDialog().Button1)
                   Assert.Empty(Ui.Closed)
                   Assert.False(f.SerialPort1.IsOpen)
                   ' New blanks the form between the write and the read, so every value asserted
                   ' below must have come back from the radio.
                   f.新建NToolStripMenuItem.PerformClick()
                   Transfer(Sub() f.ToolStripButton5.PerformClick(), ReadDialog(), ReadDialog().Button1)
                   Assert.Empty(Ui.Closed)
                   Assert.False(ReadDialog().Visible)
                   Assert.Equal("435.00000", f.DataGridView1.Item("Column接收频率", 0).Value)
                   Assert.Equal("446.50000", f.DataGridView1.Item("Column接收频率", 150).Value)
                   Assert.Equal("D023I", f.DataGridView1.Item("Column亚音频编码", 150).Value)
                   Assert.Equal("", f.DataGridView1.Item("Column接收频率", 1).Value)
                   Assert.Equal(4, f.ComboBox声控增益.SelectedIndex)
                   Assert.False(f.CheckBox省电.Checked)
                   Assert.Equal("250", f.ComboBox数码间隔时间.Text)
                   Assert.Equal("123AB", f.TextBoxPTTID.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChangedPasswordLocksOutTheOldOneAndReadsBack()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   f.TabControl1.SelectedTab = f.TabPage2
                   f.TextBox写频密码.Text = ""
                   f.TextBox确认新密码.Text = "123"
                   ' Button密码修改 writes the new password 123 into the radio, where Login compares
                   ' it against the three bytes at &HAC to &HAE.
                   Transfer(Sub() f.Button密码修改.PerformClick(), WriteDialog(), WriteDialog().Button1)
                   Assert.Empty(Ui.Closed)
                   f.TextBox写频密码.Text = "999"
                   f.TextBox确认新密码.Text = ""
                   Transfer(Sub() f.写频WToolStripMenuItem.PerformClick(), WriteDialog(), WriteDialog().Button1)
                   ' With 999 the radio's login fails, and the write dialog is expected to close
                   ' after a message containing Parrword Error.
                   Assert.Contains(Ui.Closed, Function(s) s.Contains("Parrword Error"))
                   Assert.False(WriteDialog().Visible)
                   f.TextBox显示写频密码.Text = ""
                   ' Reading the password still works while locked, since the radio also accepts
                   ' its read-password code. Only the first three characters are compared because
                   ' the box can hold more.
                   Transfer(Sub() f.Button读密码.PerformClick(), ReadDialog(), ReadDialog().Button1)
                   Assert.Equal("123", f.TextBox显示写频密码.Text.Substring(0, 3))
                   ' The right password gets in again, and an empty new one clears it.
                   f.TextBox写频密码.Text = "123"
                   Transfer(Sub() f.Button密码修改.PerformClick(), WriteDialog(), WriteDialog().Button1)
                   Assert.Empty(Ui.Closed)
                   ' The memory file's password bytes are all 0xFF again, which leaves the shared
                   ' radio open for the other tests in this class.
                   Assert.True(File.ReadAllBytes(Link.MemoryFile).Skip(&HAC).Take(3).All(Function(b) b = &HFF))
               End Sub)
    End Sub

    <Fact>
    Public Sub FactoryParametersWriteThenRead()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   f.TextBox写频密码.Text = ""
                   f.TabControl1.SelectedTab = f.TabPage3
                   f.TextBox密码.Text = "771081"
                   ' The code 771081 in TextBox密码, followed by Button1, is expected to reveal the
                   ' factory group GroupBox7.
                   Ui.Closing(Sub() f.Button1.PerformClick())
                   Assert.True(f.GroupBox7.Visible)
                   f.TextBox晶体偏差.Text = "99"
                   f.TextBox宽频偏.Text = "111"
                   f.TextBox窄4095MHZ频偏.Text = "22"
                   f.TextBoxMaxFreqRang.Text = "470.00000"
                   Transfer(Sub() f.Button3.PerformClick(), WriteDialog(), WriteDialog().Button1)
                   Assert.Empty(Ui.Closed)
                   ' The boxes are emptied before Button2 reads, so the four values asserted next
                   ' can only come from the radio.
                   f.TextBox晶体偏差.Text = ""
                   f.TextBox宽频偏.Text = ""
                   f.TextBox窄4095MHZ频偏.Text = ""
                   f.TextBoxMaxFreqRang.Text = ""
                   Transfer(Sub() f.Button2.PerformClick(), ReadDialog(), ReadDialog().Button1)
                   Assert.Equal("99", f.TextBox晶体偏差.Text)
                   Assert.Equal("111", f.TextBox宽频偏.Text)
                   Assert.Equal("22", f.TextBox窄4095MHZ频偏.Text)
                   Assert.Equal("470.00000", f.TextBoxMaxFreqRang.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub WholeImageLandsInTheRadio()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   f.TextBox写频密码.Text = ""
                   f.TabControl1.SelectedTab = f.TabPage3
                   f.GroupBox7.Visible = True
                   f.TextBox晶体偏差.Text = "42"
                   ' A read or write whose port failed to open leaves the one-shot serial-number jump set.
                   SMP328U04.publicva.F_ReadSerialNo = False
                   Transfer(Sub() f.Button4.PerformClick(), WriteDialog(), WriteDialog().Button1)
                   Assert.Empty(Ui.Closed)
                   Dim radio = File.ReadAllBytes(Link.MemoryFile)
                   ' The radio's memory must match the image Form1 built for the first &HD30
                   ' bytes, and the crystal offset 42 must sit at &H270 as a single byte.
                   Assert.Equal(SMP328U04.publicva.Channel_Data_Byte.Take(&HD30), radio.Take(&HD30))
                   Assert.Equal(42, CInt(radio(&H270)))
               End Sub)
    End Sub

    <Fact>
    Public Sub StopMidTransferClosesThePort()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   f.新建NToolStripMenuItem.PerformClick()
                   f.TextBox写频密码.Text = ""
                   ' Button2 is pressed once publicva.JianDouValue reaches 800, partway through
                   ' the write.
                   Transfer(Sub() f.写频WToolStripMenuItem.PerformClick(), WriteDialog(), WriteDialog().Button1, 800)
                   Assert.False(f.SerialPort1.IsOpen)
                   Assert.False(f.Timer1.Enabled)
                   Assert.False(WriteDialog().Visible)
                   Assert.InRange(SMP328U04.publicva.JianDouValue, 800, 4000)
               End Sub)
    End Sub

    <Fact>
    Public Sub TimeoutPassesOverAListedPortThatCannotOpen()
        Dim silent = "/tmp/smp328-silent-" & Process.GetCurrentProcess().Id
        ' Nothing runs on the other end of this pair, so the port opens but no reply ever comes
        ' and the read can only time out.
        Dim socat = Process.Start("socat", "pty,link=" & silent & ",raw,echo=0 pty,link=" & silent & "-end,raw,echo=0")
        Do Until File.Exists(silent) AndAlso File.Exists(silent & "-end")
            Threading.Thread.Sleep(50)
        Loop
        Try
            Ui.Run(Sub()
                       Dim f = Ui.Form1()
                       f.COMToolStripMenuItem.Items.Clear()
                       ' The silent port is listed first and selected through COM_SelectIndex 0;
                       ' /dev/no-such-port follows it and cannot open.
                       f.COMToolStripMenuItem.Items.AddRange({silent, "/dev/no-such-port"})
                       SMP328U04.publicva.COM_SelectIndex = 0
                       Transfer(Sub()
                                    f.SerialPort1.PortName = silent
                                    f.读频RToolStripMenuItem.PerformClick()
                                End Sub, ReadDialog(), ReadDialog().Button1)
                       ' Exactly one message is expected, the timeout, so the port after it that
                       ' cannot open adds no second one.
                       Assert.Equal(1, Ui.Closed.Count)
                       Assert.Contains("Transmission interruption", Ui.Closed(0))
                       Assert.False(f.Timer1.Enabled)
                       Assert.False(ReadDialog().Visible)
                       f.COMToolStripMenuItem.PerformClick()
                   End Sub)
        Finally
            socat.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub PortThatCannotOpenStartsNoTransfer()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   Transfer(Sub()
                                f.SerialPort1.PortName = "/dev/no-such-port"
                                f.读频RToolStripMenuItem.PerformClick()
                            End Sub, ReadDialog(), ReadDialog().Button1)
                   ' A port that does not exist yields a message containing Can not open serial
                   ' port, and no transfer is left running.
                   Assert.Contains(Ui.Closed, Function(s) s.Contains("Can not open serial port"))
                   Assert.False(f.Timer1.Enabled)
                   Assert.False(ReadDialog().Visible)
               End Sub)
    End Sub
End Class
