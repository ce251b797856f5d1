Imports System.IO

Public Class StartTests
    <Fact>
    Public Sub StartsWithDefaultsAndLanguageFile()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   f.新建NToolStripMenuItem.PerformClick()
                   ' After 新建NToolStripMenuItem the grid holds 199 rows and these boxes hold their
                   ' default selections.
                   Assert.Equal(199, f.DataGridView1.RowCount)
                   Assert.Equal(5, f.ComboBox静噪等级.SelectedIndex)
                   Assert.Equal(4, f.ComboBox背光灯模式.SelectedIndex)
                   Assert.Equal("435.00000", f.TextBox接收频率.Text)
                   ' The file named 语言 must exist in the program's startup folder.
                   Assert.True(File.Exists(Path.Combine(Application.StartupPath, "语言")))
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndOkCloses()
        Ui.Run(Sub()
                   Dim f = Ui.Form1()
                   Dim about = SMP328U04.My.MyProject.Forms.AboutBox关于
                   Dim title As String = Nothing
                   ' The timer is started before the click: if the about box is shown modally,
                   ' PerformClick returns only after it closes, and the timer ticks inside that
                   ' modal loop on this thread to read the title and press OK.
                   Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
                   AddHandler t.Tick, Sub()
                                          t.Stop()
                                          title = about.LabelTitle.Text
                                          about.OKButton.PerformClick()
                                      End Sub
                   t.Start()
                   f.关于TCToolStripMenuItem.PerformClick()
                   ' My.Application.Info describes the entry assembly: the program, or the test runner here.
                   Assert.Equal(SMP328U04.My.MyProject.Application.Info.Title, title)
                   Assert.Equal("About", about.Text)
                   ' After OK the box is no longer visible, yet its default instance stays
                   ' readable.
                   Assert.False(about.Visible)
               End Sub)
    End Sub
End Class
