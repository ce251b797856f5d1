Imports System.ComponentModel

' The channel read-back and the working-channel boxes.
Public Class ReadBackTests
    ''' <summary>
    ''' Writes rows through Channel_Data_Write and reads them back through Channel_Data_Read into
    ''' the same rows.
    ''' </summary>
    <Fact>
    Public Sub WrittenTableReadsBackIntoTheSameRows()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   f.新建NToolStripMenuItem.PerformClick()
                   ' Rows 0, 1 and 198 are the first, second and last of the 199 rows.
                   FormTests.Type(f, 0, 0, "435.00000")
                   FormTests.Type(f, 0, 1, "436.12500")
                   FormTests.Type(f, 0, 198, "446.00625")
                   f.DataGridView1.Item("Column亚音频解码", 1).Value = "D023N"
                   ' Item 0 of this list comes back below as "Low".
                   f.DataGridView1.Item("Column发射功率", 1).Value = f.Column发射功率.Items(0)
                   f.Channel_Data_Write()
                   ' The read starts from the state this click leaves.
                   f.新建NToolStripMenuItem.PerformClick()
                   ' The publicva flags persist between tests on the shared UI thread, so both are
                   ' set before reading.
                   SMP328U04.publicva.F_Debugging = False
                   SMP328U04.publicva.F_ReadParrword = False
                   f.Channel_Data_Read()
                   Assert.Equal("435.00000", f.DataGridView1.Item("Column接收频率", 0).Value)
                   Assert.Equal("436.12500", f.DataGridView1.Item("Column接收频率", 1).Value)
                   Assert.Equal("D023N", f.DataGridView1.Item("Column亚音频解码", 1).Value)
                   Assert.Equal("Low", f.DataGridView1.Item("Column发射功率", 1).Value)
                   ' Aliases were never typed, yet row 1 reads CH.002 and row 198 reads CH.199,
                   ' one more than the row index.
                   Assert.Equal("CH.002", f.DataGridView1.Item("Column信道别名", 1).Value)
                   Assert.Equal("", f.DataGridView1.Item("Column接收频率", 2).Value)
                   ' Only column 0 was typed for row 198, yet Column发射频率 holds the same value.
                   Assert.Equal("446.00625", f.DataGridView1.Item("Column发射频率", 198).Value)
                   Assert.Equal("CH.199", f.DataGridView1.Item("Column信道别名", 198).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub EncodeToneBoxIsFilteredAndChecked()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   f.ComboBox亚音频解码.Text = "D023N"
                   f.ComboBox亚音频编码.Text = "67"
                   Ui.Raise(f.ComboBox亚音频编码, "OnValidating", New CancelEventArgs())
                   ' Validating turns the bare number 67 into 67.0.
                   Assert.Equal("67.0", f.ComboBox亚音频编码.Text)
                   f.ComboBox亚音频编码.Text = "D23N"
                   Ui.Raise(f.ComboBox亚音频编码, "OnValidating", New CancelEventArgs())
                   ' D23N is not accepted and becomes OFF, while the decode box keeps D023N.
                   Assert.Equal("OFF", f.ComboBox亚音频编码.Text)
                   Assert.Equal("D023N", f.ComboBox亚音频解码.Text)
                   ' Handled True means the key is rejected: X is blocked, while D passes.
                   Assert.True(DirectCast(Ui.Raise(f.ComboBox亚音频编码, "OnKeyPress", New KeyPressEventArgs("X"c)), KeyPressEventArgs).Handled)
                   Assert.False(DirectCast(Ui.Raise(f.ComboBox亚音频编码, "OnKeyPress", New KeyPressEventArgs("D"c)), KeyPressEventArgs).Handled)
               End Sub)
    End Sub

    <Fact>
    Public Sub PttIdBoxTakesDtmfKeysOnly()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   ' E is outside the DTMF keys and is blocked, while lower-case d and # pass.
                   Assert.True(DirectCast(Ui.Raise(f.TextBoxPTTID, "OnKeyPress", New KeyPressEventArgs("E"c)), KeyPressEventArgs).Handled)
                   Assert.False(DirectCast(Ui.Raise(f.TextBoxPTTID, "OnKeyPress", New KeyPressEventArgs("d"c)), KeyPressEventArgs).Handled)
                   Assert.False(DirectCast(Ui.Raise(f.TextBoxPTTID, "OnKeyPress", New KeyPressEventArgs("#"c)), KeyPressEventArgs).Handled)
               End Sub)
    End Sub
End Class
