' Backs a channel table kept in DataGridView1, one row per channel, together with the menus and
' toolbar around it. Cell edits fill, reset or clear whole rows, and key filters limit what can be
' typed into the grid editors and the three frequency text boxes. The COM menu rebuilds its port
' list and hands the chosen name to SerialPort1. New, Open, Save, read and write first commit any
' open grid edit, then clear the rows, run a file dialog or show a modal dialog. The toolbar
' buttons reuse the menu handlers, and two group boxes and the row headers are painted by hand.
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '************Data_GridView1************
    '    信道重置
    '************Data_GridView1************
    Sub Channel_Reset()
        Dim Row_No As Integer
        ' Works on the row of the current cell, so a cell must be selected. It copies Column接收频率
        ' into Column发射频率 and sets the combo columns to their first item, except Column扫描添加 and
        ' Column发射功率, which get their second item.
        Row_No = DataGridView1.CurrentCell.RowIndex
        DataGridView1.Item("Column发射频率", Row_No).Value = DataGridView1.Item("Column接收频率", Row_No).Value
        DataGridView1.Item("Column亚音频解码", Row_No).Value = Column亚音频解码.Items.Item(0)
        DataGridView1.Item("Column亚音频编码", Row_No).Value = Column亚音频编码.Items.Item(0)
        DataGridView1.Item("Column繁忙禁发", Row_No).Value = Column繁忙禁发.Items.Item(0)
        DataGridView1.Item("Column宽窄带", Row_No).Value = Column宽窄带.Items.Item(0)
        DataGridView1.Item("Column扫描添加", Row_No).Value = Column扫描添加.Items.Item(1)
        DataGridView1.Item("Column发射功率", Row_No).Value = Column发射功率.Items.Item(1)
        DataGridView1.Item("ColumnDTMF", Row_No).Value = ColumnDTMF.Items.Item(0)
        DataGridView1.Item("Column倒频", Row_No).Value = Column倒频.Items.Item(0)
        ' The alias numbers rows from 1 and pads to three digits: row 0 gives "CH.001" and row 4
        ' gives "CH.005". The format sets only a minimum width, so row 999 gives "CH.1000".
        DataGridView1.Item("Column信道别名", Row_No).Value = "CH." + String.Format("{0:000}", (Row_No + 1))
    End Sub '信道重置

    '************Data_GridView1************
    '    信道初始化
    '************Data_GridView1************
    Sub Channel_CLR()
        Dim Row_No As Integer
        Row_No = DataGridView1.CurrentCell.RowIndex
        ' Shares the clearing with Channel_Nop, which the New handler also calls for every row.
        Channel_Nop(Row_No)
    End Sub '信道初始化

    '****Data_GridView1****
    Sub Channel_Nop(ByVal Ch_No As Integer)
        ' Every column, combo columns included, is set to an empty string. This blank Column接收频率
        ' is what the edit and click handlers test to decide whether a row is in use.
        DataGridView1.Item("Column接收频率", Ch_No).Value = ""
        DataGridView1.Item("Column发射频率", Ch_No).Value = ""
        DataGridView1.Item("Column亚音频解码", Ch_No).Value = ""
        DataGridView1.Item("Column亚音频编码", Ch_No).Value = ""
        DataGridView1.Item("Column繁忙禁发", Ch_No).Value = ""
        DataGridView1.Item("Column宽窄带", Ch_No).Value = ""
        DataGridView1.Item("Column扫描添加", Ch_No).Value = ""
        DataGridView1.Item("Column发射功率", Ch_No).Value = ""
        DataGridView1.Item("Column倒频", Ch_No).Value = ""
        DataGridView1.Item("ColumnDTMF", Ch_No).Value = ""
        DataGridView1.Item("Column信道别名", Ch_No).Value = ""
    End Sub '****Data_GridView1****

    '************Data_GridView1************
    '   初始点击CELL信道初始化
    'DataGridView1.CurrentCell.RowIndex，当前CELL的行指数
    'DataGridView1.CurrentCell.ColumnIndex,当前CELL的列指数
    '************Data_GridView1************
    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Dim i, j As Integer
        ' The row and column come from CurrentCell rather than from e. The Select Case below
        ' relies on column positions 0, 1, 2 and 10 matching the named columns it touches.
        i = DataGridView1.CurrentCell.RowIndex
        j = DataGridView1.CurrentCell.ColumnIndex
        ' Any edit ends in a full clear when the row still has no receive frequency, so a row
        ' cannot hold other values without one.
        If "" = DataGridView1.Item("Column接收频率", i).Value Then
            Channel_CLR()
        Else
            Select Case j
                Case 0 '接收频率
                Input_Freq_culi("Column接收频率")
                ' After a receive frequency is entered on a row with no transmit value, F_Freq
                ' decides between filling the row with defaults and clearing it again.
                If "" = DataGridView1.Item("Column发射频率", i).Value Then
                    If F_Freq = True Then
                        Channel_Reset()
                    Else
                        Channel_CLR()
                    End If
                End If
                Case 1 '发射频率
                Input_Freq_culi("Column发射频率")
                Case 2 '亚音频解码
                ' The decode choice is copied to the encode column only while encode still holds
                ' its first item. A value already chosen for encode is kept.
                If Column亚音频编码.Items.Item(0) = DataGridView1.Item("Column亚音频编码", i).Value Then
                    DataGridView1.Item("Column亚音频编码", i).Value = DataGridView1.Item("Column亚音频解码", i).Value
                End If
                Case 10 '信道别名
                ' An alias left blank goes back to the default "CH.nnn" built from the row number,
                ' as in Channel_Reset.
                If "" = DataGridView1.Item("Column信道别名", i).Value Then
                    DataGridView1.Item("Column信道别名", i).Value = "CH." + String.Format("{0:000}", (i + 1))
                End If
            End Select

        End If
    End Sub

    '************Data_GridView1************
    '   空白信道不可点击，初始化
    '************Data_GridView1************
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim i As Integer
        i = DataGridView1.CurrentCell.RowIndex
        ' Clicking any cell of an empty row moves the focus to column 0 and opens its editor, so
        ' the receive frequency is always entered first.
        If "" = DataGridView1.Item("Column接收频率", i).Value Then
            DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
            DataGridView1.BeginEdit(True)
        End If
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' The grid reuses its editing controls between edits, so each branch removes
        ' Cells_KeyPress before adding it. Otherwise the handler would stack and run several times
        ' for each key press.
        If DataGridView1.CurrentCell.ColumnIndex < 2 Then
            Dim tb As DataGridViewTextBoxEditingControl = e.Control
            RemoveHandler tb.KeyPress, AddressOf Cells_KeyPress
            AddHandler tb.KeyPress, AddressOf Cells_KeyPress
        ElseIf DataGridView1.CurrentCell.ColumnIndex = 2 Or DataGridView1.CurrentCell.ColumnIndex = 3 Then
            ' Columns 2 and 3 become typeable combo boxes, limited to 5 characters, while still
            ' filtered by Cells_KeyPress. The control is kept in EditCellComboBox for use outside
            ' this handler.
            EditCellComboBox = e.Control
            EditCellComboBox.DropDownStyle = ComboBoxStyle.DropDown
            EditCellComboBox.MaxLength = 5
            EditCellComboBox.AutoCompleteCustomSource.Clear()
            RemoveHandler EditCellComboBox.KeyPress, AddressOf Cells_KeyPress
            AddHandler EditCellComboBox.KeyPress, AddressOf Cells_KeyPress
        ElseIf DataGridView1.CurrentCell.ColumnIndex = 10 Then
            Dim tb2 As DataGridViewTextBoxEditingControl = e.Control
            tb2.CharacterCasing = CharacterCasing.Upper
            ' F_KeyPress is reset each time the alias editor opens, so the warning in
            ' Cells_KeyPress appears at most once per edit.
            F_KeyPress = False
            RemoveHandler tb2.KeyPress, AddressOf Cells_KeyPress
            AddHandler tb2.KeyPress, AddressOf Cells_KeyPress
        End If
    End Sub

    Private Sub Cells_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' The handler is attached only for columns 0–3 and 10, so these two branches cover every
        ' column that reaches it.
        If DataGridView1.CurrentCell.ColumnIndex = 10 Then
            ' The alias column accepts backspace, letters, digits and the symbols . + - * / # ?.
            ' Anything else is swallowed.
            If e.KeyChar = vbBack Or Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "+" Or e.KeyChar = "-" Or e.KeyChar = "*" Or e.KeyChar = "/" Or e.KeyChar = "#" Or e.KeyChar = "?" Then
                e.Handled = False
            Else
                e.Handled = True
                If F_KeyPress Then
                Else
                    ' The message is shown only for the two Language values handled here. For any
                    ' other value the key is still rejected, but nothing is shown.
                    If Language = "en" Then
                        MsgBox("Please enter the numbers and letters, special symbols + - * /?.", MsgBoxStyle.Information, Type)
                    ElseIf Language = "zh-CHS" Then
                        MsgBox("请输入数字和字母,特殊符号+-*/?.", MsgBoxStyle.Information, Type)
                    End If
                    F_KeyPress = True
                End If
            End If
        Else
            ' Frequency and tone columns accept digits, backspace and '.'. Unlike the text boxes
            ' below, more than one '.' is allowed here.
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = vbBack Or e.KeyChar = "." Then
                e.Handled = False
            Else
                If DataGridView1.CurrentCellAddress.X = 2 Or DataGridView1.CurrentCellAddress.X = 3 Then
                    If e.KeyChar = "D" Or e.KeyChar = "N" Or e.KeyChar = "I" Then
                        e.Handled = False
                    Else
                        e.Handled = True
                    End If
                Else
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 发射频率
    ''' </summary>
    Private Sub TextBox发射频率_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox发射频率.KeyPress

        ' Accepts digits, backspace and a single '.'. With "145.5" already in the box, another '.'
        ' is rejected, while digits keep going through.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = vbBack Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(TextBox发射频率.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' 接收频率
    ''' </summary>
    Private Sub TextBox接收频率_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox接收频率.KeyPress

        ' Same rule as the transmit box: digits, backspace and at most one decimal point, checked
        ' against the whole current text.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = vbBack Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(TextBox接收频率.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' 差频值
    ''' </summary>
    Private Sub TextBox差频值_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox差频值.KeyPress

        ' Same single-decimal-point rule as the two frequency boxes.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = vbBack Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(TextBox差频值.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub


    '********COM口********
    'CreateObject Listbox
    '********COM口********
    Public Sub GetSerialPortNames()   'CreateObject Listbox

        ' Appends to the existing items without clearing them, so a refresh must Clear first, as
        ' the Click handler does.
        For Each sPortName As String In My.Computer.Ports.SerialPortNames
            COMToolStripMenuItem.ComboBox.Items.Add(sPortName)
        Next
        ' When no ports are found, "COM1" is added, so the list is never empty and selecting index
        ' 0 afterwards cannot fail.
        If COMToolStripMenuItem.ComboBox.Items.Count < 1 Then
            COMToolStripMenuItem.ComboBox.Items.Add("COM1")
        End If
    End Sub

    '********COM口********
    'CreateObject Listbox刷新
    '********COM口********
    Private Sub COMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMToolStripMenuItem.Click
        ' The port name is saved before Clear, because clearing the list drops the selection, and
        ' the port is found again by name, because the list may shrink or reorder.
        Dim intport As Integer
        Dim strport As String = COMToolStripMenuItem.ComboBox.Text
        COMToolStripMenuItem.ComboBox.Items.Clear()
        GetSerialPortNames()
        intport = COMToolStripMenuItem.ComboBox.FindStringExact(strport)

        If -1 = intport Then
            ' Index 0 always exists here, because GetSerialPortNames leaves at least one item.
            COMToolStripMenuItem.ComboBox.SelectedIndex = 0
        Else
            COMToolStripMenuItem.ComboBox.SelectedIndex = intport
        End If
        ' The selected index is stored in COM_SelectIndex after each refresh, whichever branch
        ' picked it.
        COM_SelectIndex = COMToolStripMenuItem.ComboBox.SelectedIndex
    End Sub 'CreateObject Listbox刷新

    '********COM口********
    'CreateObject Listbox-SerialPort1.PortName配置
    '********COM口********
    Private Sub COMToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles COMToolStripMenuItem.MouseLeave
        ' The choice takes effect when the mouse leaves the menu item, not when an item is picked.
        ' SerialPort.PortName can only be set while the port is closed, so this relies on the port
        ' not being open at that moment.
        ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text
        SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text
    End Sub 'CreateObject Listbox-SerialPort1.PortName配置

    '****Group-Terminal****
    'GoupBox.Paint设置-Terminal(Right-Line丢失)
    '****Group-Terminal****
    Private Sub GroupBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox1.Paint
        ' Draws the frame by hand at y = 7, with the top edge split around the caption. With a
        ' caption 40 px wide, the top line runs from 1 to 8 and then from 48 to the right edge.
        e.Graphics.DrawLine(Pens.Black, 1, 7, 8, 7)
        e.Graphics.DrawLine(Pens.Black, e.Graphics.MeasureString(GroupBox1.Text, GroupBox1.Font).Width + 8, 7, GroupBox1.Width - 2, 7)
        ' The left, bottom and right edges sit 1–2 px inside the control so they are not clipped.
        e.Graphics.DrawLine(Pens.Black, 1, 7, 1, GroupBox1.Height - 2)
        e.Graphics.DrawLine(Pens.Black, 1, GroupBox1.Height - 2, GroupBox1.Width - 2, GroupBox1.Height - 2)
        e.Graphics.DrawLine(Pens.Black, GroupBox1.Width - 2, 7, GroupBox1.Width - 2, GroupBox1.Height - 2)
    End Sub '****Group_Terminal****

    '****Group-Terminal****
    'GoupBox.Paint设置-Terminal(Right-Line丢失)
    '****Group-Terminal****
    Private Sub GroupBox4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox4.Paint
        ' Same drawing as GroupBox1_Paint, using GroupBox4's own caption, font and size.
        e.Graphics.DrawLine(Pens.Black, 1, 7, 8, 7)
        e.Graphics.DrawLine(Pens.Black, e.Graphics.MeasureString(GroupBox4.Text, GroupBox4.Font).Width + 8, 7, GroupBox4.Width - 2, 7)
        e.Graphics.DrawLine(Pens.Black, 1, 7, 1, GroupBox4.Height - 2)
        e.Graphics.DrawLine(Pens.Black, 1, GroupBox4.Height - 2, GroupBox4.Width - 2, GroupBox4.Height - 2)
        e.Graphics.DrawLine(Pens.Black, GroupBox4.Width - 2, 7, GroupBox4.Width - 2, GroupBox4.Height - 2)
    End Sub '****Group_Terminal****

    '****ROW****
    'DataGridView1的行显示
    'RowPostPaint：行标-数据
    '****ROW****
    Private Sub DataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        ' A brush is made and disposed for each row painted, using the header fore colour so the
        ' number matches the header style.
        Dim b As Brush = New SolidBrush(DataGridView1.RowHeadersDefaultCellStyle.ForeColor)
        ' Writes the 1-based row number 10 px right and 5 px down from the row's top-left. Row
        ' index 0 shows "1", matching the "CH.001" alias.
        e.Graphics.DrawString((e.RowIndex + 1).ToString(), DataGridView1.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        b.Dispose()
    End Sub '****ROW****

    '********读频********
    'SerialPort1读频
    '********读频********
    Private Sub 读频RToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 读频RToolStripMenuItem.Click
        ' EndEdit commits a cell still being edited, so its value is in the grid before the dialog
        ' reads it.
        DataGridView1.EndEdit()
        ' The four flags are cleared before the modal dialog opens. The write handler clears the
        ' same flags in the same order.
        F_Debugging_Type = False
        F_Debugging = False
        F_WriteParrword = False
        F_ReadParrword = False
        读频提示框.ShowDialog()
    End Sub

    Private Sub 关于TCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于TCToolStripMenuItem.Click
        AboutBox关于.ShowDialog()
    End Sub

    '********写频********
    'SerialPort1写频
    '********写频********
    Private Sub 写频WToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 写频WToolStripMenuItem.Click
        ' Commits any open edit first, for the same reason as the read handler.
        DataGridView1.EndEdit()
        F_Debugging_Type = False
        F_Debugging = False
        F_WriteParrword = False
        F_ReadParrword = False
        写频提示框.ShowDialog()
    End Sub '********写频********

    ''' <summary>
    ''' 新建
    ''' </summary>

    Private Sub 新建NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新建NToolStripMenuItem.Click
        ' Ending the edit first stops an open editor from writing its value back into a row after
        ' it has been cleared.
        DataGridView1.EndEdit()
        Type_Option_Reset()
        ' Blanks rows 0 to CHSUM − 1, so the grid must hold at least CHSUM rows.
        For i = 0 To CHSUM - 1
            Channel_Nop(i)
        Next i
    End Sub

    ''' <summary>
    ''' 打开
    ''' </summary>
    Private Sub 打开OToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开OToolStripMenuItem.Click
        DataGridView1.EndEdit()
        ' Clearing FileName keeps an earlier choice from being offered again. Only *.dac files are
        ' listed.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "f_save files (*.dac)|*.dac"
        OpenFileDialog1.InitialDirectory = "C:\"
        OpenFileDialog1.RestoreDirectory = True
        SaveFileDialog1.CreatePrompt = True
        SaveFileDialog1.OverwritePrompt = True
        ' ReadLine_Text runs only when the user confirms with OK. Cancelling leaves the grid
        ' unchanged.
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ReadLine_Text(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' 保存
    ''' </summary>
    Private Sub 保存SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存SToolStripMenuItem.Click
        DataGridView1.EndEdit()
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Title = "保存"
        SaveFileDialog1.Filter = "f_save files (*.dac)|*.dac"
        SaveFileDialog1.InitialDirectory = "C:\"
        SaveFileDialog1.FilterIndex = 1
        ' CreatePrompt asks before a new file is created, and OverwritePrompt asks before an
        ' existing one is replaced.
        SaveFileDialog1.CreatePrompt = True
        SaveFileDialog1.OverwritePrompt = True
        ' WriteLine_Text gets the chosen path only when the user confirms with OK.
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            WriteLine_Text(SaveFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' 退出
    ''' </summary>
    Private Sub 退出XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出XToolStripMenuItem.Click
        ' Close raises the form's normal closing events rather than ending the process directly.
        Close()
    End Sub
    ''' <summary>
    ''' Each toolbar button calls PerformClick on its menu item, so toolbar and menu share the same
    ''' handler.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        新建NToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        打开OToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        保存SToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        写频WToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        读频RToolStripMenuItem.PerformClick()
    End Sub
End Class
