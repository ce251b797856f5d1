Imports System.IO

' Form1's jobs, through Form1 as the program makes it (My.Forms' default instance).
Public Class FormTests
    ' Types text into a grid cell as a user does and leaves the cell.
    Friend Shared Sub Type(ByVal f As SMP328U04.Form1, ByVal col As Integer, ByVal row As Integer, ByVal text As String)
        ' Setting CurrentCell first makes BeginEdit open the editor on the target cell; EndEdit
        ' then commits the text, so the grid's own validation and end-edit handlers run just as
        ' when a user leaves the cell.
        f.DataGridView1.CurrentCell = f.DataGridView1(col, row)
        f.DataGridView1.BeginEdit(True)
        f.DataGridView1.EditingControl.Text = text
        f.DataGridView1.EndEdit()
    End Sub

    <Fact>
    Public Sub FlagsSwitchLanguageAndTheChoiceComesBack()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   ' ToolStripLabel1 is expected to switch everything to Chinese: the menu, a grid
                   ' column header and its list items, the toolbar, the combo boxes, and the file
                   ' 语言 beside the executable, which afterwards holds zh-CHS.
                   f.ToolStripLabel1.PerformClick()
                   Assert.Equal("文件(&F)", f.文件FToolStripMenuItem.Text)
                   Assert.Equal("发射功率", f.Column发射功率.HeaderText)
                   Assert.Equal("低", f.Column发射功率.Items(0))
                   Assert.Equal("新建", f.ToolStripButton1.Text)
                   Assert.Equal("宽带", f.ComboBox宽窄带.Items(0))
                   Assert.Equal("zh-CHS", File.ReadAllText(Path.Combine(Application.StartupPath, "语言")).Trim())
                   ' The next start reads the language file whatever the default is.
                   SMP328U04.publicva.Language = "en"
                   ' A fresh Form1 must come up in Chinese even though publicva.Language now says
                   ' "en", so a new form takes its language from the saved file; Using disposes it
                   ' once the check is done.
                   Using again As New SMP328U04.Form1()
                       again.Show()
                       Assert.Equal("文件(&F)", again.文件FToolStripMenuItem.Text)
                       again.Close()
                   End Using
                   ' ToolStripLabel2 reverses every change and rewrites the file to "en", so the
                   ' language file ends this test in English.
                   f.ToolStripLabel2.PerformClick()
                   Assert.Equal("&File", f.文件FToolStripMenuItem.Text)
                   Assert.Equal("Power", f.Column发射功率.HeaderText)
                   Assert.Equal("Wide", f.ComboBox宽窄带.Items(0))
                   Assert.Equal("New", f.ToolStripButton1.Text)
                   Assert.Equal("en", File.ReadAllText(Path.Combine(Application.StartupPath, "语言")).Trim())
               End Sub)
    End Sub

    <Fact>
    Public Sub NewRestoresDefaultsAndBlanksChannels()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   ' The same steps run once for the menu item and once for ToolStripButton1. Each
                   ' pass first dirties a channel, the squelch level and the startup text, so the
                   ' second click cannot pass on the reset done by the first.
                   For Each click As Action In {Sub() f.新建NToolStripMenuItem.PerformClick(), Sub() f.ToolStripButton1.PerformClick()}
                       Type(f, 0, 198, "435.00000")
                       f.ComboBox静噪等级.SelectedIndex = 9
                       f.TextBox开机显示1.Text = "X"
                       click()
                       Assert.Equal(5, f.ComboBox静噪等级.SelectedIndex)
                       Assert.Equal(" IXRIRA-49", f.TextBox开机显示1.Text)
                       For i = 0 To 198
                           ' Blank channels hold the empty string rather than Nothing;
                           ' Assert.Equal with "" fails on a null cell.
                           Assert.Equal("", f.DataGridView1.Item("Column接收频率", i).Value)
                           Assert.Equal("", f.DataGridView1.Item("Column信道别名", i).Value)
                       Next
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveThenOpenBringsBackTheForm()
        Dim file = Path.Combine(Path.GetTempPath(), "smp328-test.dac")
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   ' New runs first, so only rows 4, 6 and 7 carry data and every other row must
                   ' come back blank.
                   f.新建NToolStripMenuItem.PerformClick()
                   Type(f, 0, 4, "145.50000")
                   f.DataGridView1.Item("Column亚音频编码", 4).Value = "D023N"
                   f.DataGridView1.Item("Column宽窄带", 4).Value = f.Column宽窄带.Items(1)
                   ' A filled channel with no name, and one with a list cell left unset (saved as -1).
                   Type(f, 0, 6, "146.00000")
                   f.DataGridView1.Item("Column信道别名", 6).Value = Nothing
                   Type(f, 0, 7, "147.00000")
                   f.DataGridView1.Item("Column倒频", 7).Value = ""
                   f.ComboBox优先信道.SelectedIndex = 7
                   f.CheckBox扩频.Checked = False
                   f.TextBoxPTTID.Text = "12AB"
                   f.TextBox晶体偏差.Text = "77"
                   f.TextBox窄4550MHZ频偏.Text = "33"
                   f.WriteLine_Text(file)
                   f.新建NToolStripMenuItem.PerformClick()
                   ' Both boxes are cleared by hand after New, so the 77 and 33 asserted below can
                   ' only have come from the file.
                   f.TextBox晶体偏差.Text = ""
                   f.TextBox窄4550MHZ频偏.Text = ""
                   f.ReadLine_Text(file)
                   ' Only the RX column was typed, so TX 145.50000 here shows both that typing RX
                   ' copies it to TX and that the copy survives the file.
                   Assert.Equal("145.50000", f.DataGridView1.Item("Column发射频率", 4).Value)
                   Assert.Equal("D023N", f.DataGridView1.Item("Column亚音频编码", 4).Value)
                   Assert.Equal("Narrow", f.DataGridView1.Item("Column宽窄带", 4).Value)
                   ' Row 4 was never named, so it gets the default alias: CH. plus the one-based
                   ' row number in three digits, so 4 + 1 = 5 gives CH.005 (row 10 gives CH.011
                   ' further down).
                   Assert.Equal("CH.005", f.DataGridView1.Item("Column信道别名", 4).Value)
                   Assert.Equal("", f.DataGridView1.Item("Column接收频率", 5).Value)
                   ' The nameless row 6 comes back empty, not with a generated CH.007, so a saved
                   ' blank name stays blank.
                   Assert.Equal("", f.DataGridView1.Item("Column信道别名", 6).Value)
                   Assert.Equal("147.00000", f.DataGridView1.Item("Column发射频率", 7).Value)
                   ' The unset list cell on row 7, saved as -1, reads back as an empty string,
                   ' while the row's frequency survives.
                   Assert.Equal("", f.DataGridView1.Item("Column倒频", 7).Value)
                   Assert.Equal(7, f.ComboBox优先信道.SelectedIndex)
                   Assert.False(f.CheckBox扩频.Checked)
                   Assert.Equal("12AB", f.TextBoxPTTID.Text)
                   Assert.Equal("77", f.TextBox晶体偏差.Text)
                   Assert.Equal("33", f.TextBox窄4550MHZ频偏.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub GridSnapsFrequenciesResetsNewChannelsAndChecksTones()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   f.新建NToolStripMenuItem.PerformClick()
                   Type(f, 0, 10, "435.0071")
                   ' 435.0071 is expected to snap to 435.00625, one 6.25 kHz step above 435.00000
                   ' and 0.85 kHz below the typed value; RX and TX both take it.
                   Assert.Equal("435.00625", f.DataGridView1.Item("Column接收频率", 10).Value)
                   Assert.Equal("435.00625", f.DataGridView1.Item("Column发射频率", 10).Value)
                   Assert.Equal("OFF", f.DataGridView1.Item("Column亚音频解码", 10).Value)
                   Assert.Equal("High", f.DataGridView1.Item("Column发射功率", 10).Value)
                   Assert.Equal("Add", f.DataGridView1.Item("Column扫描添加", 10).Value)
                   Assert.Equal("CH.011", f.DataGridView1.Item("Column信道别名", 10).Value)
                   Ui.Closed.Clear()
                   ' 700 is out of range and abc is no number. Each is expected to add one entry
                   ' to Ui.Closed and to leave its row's frequency blank.
                   Ui.Closing(Sub() Type(f, 0, 11, "700"))
                   Ui.Closing(Sub() Type(f, 0, 12, "abc"))
                   Assert.Equal(2, Ui.Closed.Count)
                   Assert.Equal("", f.DataGridView1.Item("Column接收频率", 11).Value)
                   Assert.Equal("", f.DataGridView1.Item("Column发射频率", 12).Value)
                   ' Columns 2 and 3 are the decode and encode tones; 88.8 and D777N are taken as
                   ' typed.
                   Type(f, 2, 10, "88.8")
                   Type(f, 3, 10, "D777N")
                   Assert.Equal("88.8", f.DataGridView1.Item("Column亚音频解码", 10).Value)
                   Assert.Equal("D777N", f.DataGridView1.Item("Column亚音频编码", 10).Value)
                   ' D23N has only four characters, so it is refused, while both accepted values
                   ' were added to the item lists of both tone columns.
                   Type(f, 2, 10, "D23N")
                   For Each c In {f.Column亚音频解码, f.Column亚音频编码}
                       Assert.Contains("88.8", c.Items.Cast(Of String))
                       Assert.Contains("D777N", c.Items.Cast(Of String))
                       Assert.DoesNotContain("D23N", c.Items.Cast(Of String))
                   Next
                   f.新建NToolStripMenuItem.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub WorkingChannelKeepsTxRxAndOffsetLinked()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   f.TextBox接收频率.Text = "435"
                   Ui.Raise(f.TextBox接收频率, "OnLostFocus", EventArgs.Empty)
                   f.TextBox发射频率.Text = "440"
                   Ui.Raise(f.TextBox发射频率, "OnLostFocus", EventArgs.Empty)
                   ' The typed 435 is padded to five decimals, and TX 440 above RX yields
                   ' direction index 1 with offset 005.00000, so index 1 is the upward shift.
                   Assert.Equal("435.00000", f.TextBox接收频率.Text)
                   Assert.Equal(1, f.ComboBox差频方向.SelectedIndex)
                   Assert.Equal("005.00000", f.TextBox差频值.Text)
                   ' Index 2 shifts down: 435 - 5 = 430.
                   f.ComboBox差频方向.SelectedIndex = 2
                   Ui.Raise(f.ComboBox差频方向, "OnLostFocus", EventArgs.Empty)
                   Assert.Equal("430.00000", f.TextBox发射频率.Text)
                   ' Changing only the offset recomputes TX with the current downward direction:
                   ' 435 - 0.6 = 434.4.
                   f.TextBox差频值.Text = "0.6"
                   Ui.Raise(f.TextBox差频值, "OnLostFocus", EventArgs.Empty)
                   Assert.Equal("434.40000", f.TextBox发射频率.Text)
                   ' Index 0 puts TX back on RX even though the offset is still 0.6.
                   f.ComboBox差频方向.SelectedIndex = 0
                   Ui.Raise(f.ComboBox差频方向, "OnLostFocus", EventArgs.Empty)
                   Assert.Equal("435.00000", f.TextBox发射频率.Text)
                   ' Text that is no number falls back to 144 MHz.
                   f.TextBox发射频率.Text = "."
                   Ui.Raise(f.TextBox发射频率, "OnLostFocus", EventArgs.Empty)
                   Assert.Equal("144.00000", f.TextBox发射频率.Text)
                   ' An offset that puts TX out of band falls back to simplex.
                   f.TextBox接收频率.Text = "595"
                   Ui.Raise(f.TextBox接收频率, "OnLostFocus", EventArgs.Empty)
                   ' The TX would be 595 + 10 = 605. The test expects that to be rejected, leaving
                   ' TX on 595 with direction 0 and a zero offset.
                   f.ComboBox差频方向.SelectedIndex = 1
                   f.TextBox差频值.Text = "10"
                   Ui.Raise(f.TextBox差频值, "OnLostFocus", EventArgs.Empty)
                   Assert.Equal("595.00000", f.TextBox发射频率.Text)
                   Assert.Equal(0, f.ComboBox差频方向.SelectedIndex)
                   Assert.Equal("000.00000", f.TextBox差频值.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub WorkModeOneNeedsFrequencyMode()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   ' Work mode 1 holds only while frequency mode is on: clearing the box drops it
                   ' to 0, and picking 1 again is refused. Mode 2 is accepted either way.
                   f.CheckBox频率模式开.Checked = True
                   f.ComboBox工作模式.SelectedIndex = 1
                   Assert.Equal(1, f.ComboBox工作模式.SelectedIndex)
                   f.CheckBox频率模式开.Checked = False
                   Assert.Equal(0, f.ComboBox工作模式.SelectedIndex)
                   f.ComboBox工作模式.SelectedIndex = 1
                   Assert.Equal(0, f.ComboBox工作模式.SelectedIndex)
                   f.ComboBox工作模式.SelectedIndex = 2
                   Assert.Equal(2, f.ComboBox工作模式.SelectedIndex)
                   f.CheckBox频率模式开.Checked = True
               End Sub)
    End Sub

    <Fact>
    Public Sub PortMenuListsPortsAndSetsThePort()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   Dim names = My.Computer.Ports.SerialPortNames.ToList()
                   ' With no serial ports on the machine, COM1 is added so that names is never
                   ' empty and names.Last exists.
                   If names.Count = 0 Then names.Add("COM1")
                   ' The chosen port stays chosen when another one leaves the list.
                   f.COMToolStripMenuItem.Items.Clear()
                   f.COMToolStripMenuItem.Items.Add("/dev/unplugged")
                   f.COMToolStripMenuItem.Items.AddRange(names.ToArray())
                   f.COMToolStripMenuItem.SelectedIndex = names.Count
                   ' Clicking is expected to rebuild the list from the system's ports, dropping
                   ' /dev/unplugged, yet keep the chosen name as the menu text.
                   f.COMToolStripMenuItem.PerformClick()
                   Assert.Equal(names.Last, f.COMToolStripMenuItem.Text)
                   Assert.Equal(names, f.COMToolStripMenuItem.Items.Cast(Of String).ToList())
                   f.COMToolStripMenuItem.SelectedIndex = names.Count - 1
                   ' Leaving the menu applies the selection to SerialPort1 and to the status bar.
                   Ui.Raise(f.COMToolStripMenuItem, "OnMouseLeave", EventArgs.Empty)
                   Assert.Equal(names.Last, f.SerialPort1.PortName)
                   Assert.Equal(names.Last, f.ToolStripStatusLabel端口.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub WriteImagePutsChannelAndOptionsInPlace()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   f.新建NToolStripMenuItem.PerformClick()
                   Type(f, 0, 2, "435.00625")
                   f.DataGridView1.Item("Column亚音频解码", 2).Value = "88.5"
                   f.DataGridView1.Item("Column亚音频编码", 2).Value = "D023N"
                   f.DataGridView1.Item("Column宽窄带", 2).Value = f.Column宽窄带.Items(1)
                   f.ComboBox自动关机.SelectedIndex = 3
                   f.Channel_Data_Write()
                   Dim b = SMP328U04.publicva.Channel_Data_Byte
                   ' The test treats channels as 16-byte records from &HD40, so row 2 starts at
                   ' &HD40 + 32 = &HD60, and its flags byte follows the 12 bytes compared next.
                   Dim r = &HD40 + 2 * 16
                   Assert.Equal(New Byte() {&H19, &HED, &HAB, &H2A, &H19, &HED, &HAB, &H2A, &H3, &H75, &H28, &H13}, b.Skip(r).Take(12).ToArray())
                   ' Busy 0, narrow (bit 2), scan add (bit 4), high power (bit 5).
                   Assert.Equal(&H34, CInt(b(r + 12)))
                   Assert.Equal(&H20, CInt(b(&HCE0)))
                   Assert.Equal(New Byte() {3, 5, 0, 1, 2, 0}, b.Skip(&HCD0).Take(6).ToArray())
                   Assert.Equal(4, CInt(b(&HCDF)))
               End Sub)
    End Sub
End Class
