' Localizes Form1 and its dialogs at run time and keeps the channel editor's linked fields
' consistent. Language_rs sets the UI culture and reapplies the designer resources through the
' ApplyResouce overloads, which walk child controls, ToolStrip items, combo lists and grid
' columns. It then refills the grid's combo columns whose captions are set in code. The TX, RX,
' offset and direction fields rewrite each other on LostFocus, and Get_SFT_Freq derives the
' direction and offset from TX and RX. The buttons set the publicva mode flags before opening a
' modal read or write dialog, and the sub-tone handlers check tone text in two forms.
Option Explicit On
Imports System.Threading
Imports System.IO.Ports
Imports System.ComponentModel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Language Setting有关语言部份的设置"

    ''' <summary>
    ''' Walks the control tree depth first, so nested panels and group boxes are relocalized too.
    ''' Resources are looked up by each control's Name, so renaming a control without updating its
    ''' resource keys leaves it unlocalized.
    ''' </summary>
    Private Shared Sub ApplyResouce(ByVal control As System.Windows.Forms.Control, ByVal res As System.ComponentModel.ComponentResourceManager)
        For Each ctl As System.Windows.Forms.Control In control.Controls
            ' Each child is given its own resources before its children are visited, so a
            ' container's layout and text are set before the controls inside it.
            res.ApplyResources(ctl, ctl.Name)

            '递归 Recursion
            ApplyResouce(ctl, res)

            ' ToolStrip items are not in Controls, so they are walked through the ToolStrip
            ' overload, for a plain ToolStrip as for a MenuStrip or StatusStrip.
            If TypeOf ctl Is ToolStrip Then

                ApplyResouce(DirectCast(ctl, ToolStrip), res)

            End If
            '只处理第一个为横线的 Deal with  "-" of first 
            If TypeOf ctl Is System.Windows.Forms.ComboBox Then
                ' The keys follow the designer's list naming. Item 0 is stored under Name +
                ' ".Items" and item i under Name + ".Items" + i. For example, a three-item list
                ' reads ".Items", ".Items1" and ".Items2". Only existing indices are rewritten, so
                ' the list's length never changes here.
                For i As Integer = 0 To DirectCast(ctl, ComboBox).Items.Count - 1
                    If i <> 0 Then
                        DirectCast(ctl, ComboBox).Items(i) = res.GetString(DirectCast(ctl, ComboBox).Name + ".Items" + CStr(i))
                    Else
                        DirectCast(ctl, ComboBox).Items(i) = res.GetString(DirectCast(ctl, ComboBox).Name + ".Items")
                    End If
                Next

            End If
            ' Grid columns are not in Controls, so each one is localized by its own Name to pick
            ' up its header text.
            If TypeOf ctl Is System.Windows.Forms.DataGridView Then
                For i As Integer = 0 To DirectCast(ctl, DataGridView).Columns.Count - 1
                    res.ApplyResources(DirectCast(ctl, DataGridView).Columns(i), DirectCast(ctl, DataGridView).Columns(i).Name)
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Bridges a ToolStrip to the item overload. Top-level items are the entry point for recursion
    ''' into their drop-downs.
    ''' </summary>
    Private Shared Sub ApplyResouce(ByVal toolstrip As System.Windows.Forms.ToolStrip, ByVal resources As System.ComponentModel.ComponentResourceManager)
        If toolstrip.Items.Count > 0 Then
            For Each item As System.Windows.Forms.ToolStripItem In toolstrip.Items
                ApplyResouce(item, resources)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Localizes one item and then recurses into its drop-down items, so every depth of a menu is
    ''' reached.
    ''' </summary>
    Private Shared Sub ApplyResouce(ByVal item As System.Windows.Forms.ToolStripItem, ByVal resources As System.ComponentModel.ComponentResourceManager)
        resources.ApplyResources(item, item.Name)

        ' Menu items, drop-down buttons and split buttons derive from ToolStripDropDownItem. Plain
        ' buttons and labels stop here.
        If item.GetType().IsSubclassOf(GetType(ToolStripDropDownItem)) Then
            Dim dropDownItem As System.Windows.Forms.ToolStripDropDownItem = DirectCast(item, System.Windows.Forms.ToolStripDropDownItem)

            If dropDownItem.DropDownItems.Count > 0 Then
                For Each subItem As System.Windows.Forms.ToolStripItem In dropDownItem.DropDownItems
                    ApplyResouce(subItem, resources)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' An empty handler keeps the grid from showing its default error dialog, for example when a
    ''' combo cell holds a value that is not in its list.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
    End Sub
    ''' <summary>
    ''' The culture name must be one that CultureInfo accepts, or the constructor throws before
    ''' anything changes. The culture string stored in publicva.Language selects the hard-coded grid
    ''' captions below. For culture names other than "zh-CHS" and "en", those combo columns are
    ''' cleared and left empty.
    ''' </summary>
    Public Sub Language_rs(Language_Temp As String)
        Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(Language_Temp)
        publicva.Language = Thread.CurrentThread.CurrentUICulture.ToString


        ' The resource manager is keyed on Form1's type, so it reads the satellite resources for
        ' the culture just set on this thread.
        Dim res As New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' "$this" is the form's own key (title, size and so on). ApplyResouce then handles
        ' everything under it.
        res.ApplyResources(Me, "$this")
        ApplyResouce(Me, res)


        ' Each grid combo column is cleared and refilled in a fixed order, so a cell's index into
        ' its list keeps the same meaning across languages. Only the displayed text changes.
        Column发射功率.Items.Clear()
        Select Case publicva.Language
            Case "zh-CHS"
                Column发射功率.Items.AddRange(New Object() {"低", "高"})
            Case "en"
                Column发射功率.Items.AddRange(New Object() {"Low", "High"})
        End Select


        Column宽窄带.Items.Clear()
        Select Case publicva.Language
            Case "zh-CHS"
                Column宽窄带.Items.AddRange(New Object() {"宽带", "窄带"})
            Case "en"
                Column宽窄带.Items.AddRange(New Object() {"Wide", "Narrow"})
        End Select

        Column繁忙禁发.Items.Clear()
        Select Case publicva.Language
            Case "zh-CHS"
                Column繁忙禁发.Items.AddRange(New Object() {"关闭", "载波", "信令"})
            Case "en"
                Column繁忙禁发.Items.AddRange(New Object() {"No", "Carrier", "QT/DQT"})
        End Select

        Column扫描添加.Items.Clear()
        Select Case publicva.Language
            Case "zh-CHS"
                Column扫描添加.Items.AddRange(New Object() {"删除", "添加"})
            Case "en"
                Column扫描添加.Items.AddRange(New Object() {"Del", "Add"})
        End Select

        Column倒频.Items.Clear()
        Select Case publicva.Language
            Case "zh-CHS"
                Column倒频.Items.AddRange(New Object() {"关闭", "开启"})
            Case "en"
                Column倒频.Items.AddRange(New Object() {"OFF", "ON"})
        End Select


        ColumnDTMF.Items.Clear()
        Select Case publicva.Language
            Case "zh-CHS"
                ColumnDTMF.Items.AddRange(New Object() {"关闭", "开启"})
            Case "en"
                ColumnDTMF.Items.AddRange(New Object() {"OFF", "ON"})
        End Select

        ' The row-header corner caption is not in the column resources, so it is set here for each
        ' language.
        Select Case publicva.Language
            Case "zh-CHS"
                DataGridView1.TopLeftHeaderCell.Value = "信道"
            Case "en"
                DataGridView1.TopLeftHeaderCell.Value = "CH"
        End Select

        ' These images are reassigned after the resource pass, so the resource pass cannot leave
        ' them replaced or missing.
        ToolStripButton5.Image = My.Resources._1
        ToolStripLabel1.Image = My.Resources.china_flag
        ToolStripLabel2.Image = My.Resources.united_kingdom_great_britain
        ' Each dialog has its own resource set, so each needs its own manager plus the same
        ' "$this" and recursive pass used for the form.
        Dim res1 As New System.ComponentModel.ComponentResourceManager(GetType(读频提示框))
        res1.ApplyResources(读频提示框, "$this")
        ApplyResouce(读频提示框, res1)


        Dim res2 As New System.ComponentModel.ComponentResourceManager(GetType(写频提示框))
        res2.ApplyResources(写频提示框, "$this")
        ApplyResouce(写频提示框, res2)

        Dim res3 As New System.ComponentModel.ComponentResourceManager(GetType(AboutBox关于))
        res3.ApplyResources(AboutBox关于, "$this")
        ApplyResouce(AboutBox关于, res3)

    End Sub
#End Region
#Region "Contorl separate联动在一起"
    '发射频率
    Private Sub TextBox发射频率_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox发射频率.LostFocus
        ' Non-numeric input falls back to 144. Freq_Change_Value signals a value outside MinFreq
        ' to MaxFreq by returning 0, which shows the message and also falls back to 144.
        Dim Freq_Temp1 As Double
        If Not IsNumeric(TextBox发射频率.Text) Then
            Freq_Temp1 = 144
        Else
            Freq_Temp1 = CDbl(Me.TextBox发射频率.Text)
            Freq_Temp1 = CDbl(Freq_Change_Value(Freq_Temp1, MaxFreq, MinFreq))
            If Freq_Temp1 = 0 Then
                MsgBox_Freq()
                Freq_Temp1 = 144
            End If
        End If
        ' Normalizes the display to three integer and five decimal digits. For example, 145.5
        ' becomes "145.50000". The CDbl calls that follow rely on this text being numeric.
        TextBox发射频率.Text = String.Format("{0:000.00000}", Freq_Temp1)
        ' Rederives the offset direction and value from the new TX/RX pair, so the offset fields
        ' follow a direct frequency edit.
        Get_SFT_Freq(CDbl(Me.TextBox发射频率.Text), CDbl(Me.TextBox接收频率.Text))


    End Sub
    '接收频率
    Private Sub TextBox接收频率_LostFocus(sender As System.Object, e As System.EventArgs) Handles TextBox接收频率.LostFocus
        ' Same rules as the TX box. A non-numeric or rejected RX becomes 144, and the offset
        ' fields are then recomputed from both boxes.
        Dim Freq_Temp1 As Double
        If Not IsNumeric(TextBox接收频率.Text) Then
            Freq_Temp1 = 144
        Else
            Freq_Temp1 = CDbl(Me.TextBox接收频率.Text)
            Freq_Temp1 = CDbl(Freq_Change_Value(Freq_Temp1, MaxFreq, MinFreq))
            If Freq_Temp1 = 0 Then
                MsgBox_Freq()
                Freq_Temp1 = 144
            End If
        End If
        TextBox接收频率.Text = String.Format("{0:000.00000}", Freq_Temp1)
        Get_SFT_Freq(CDbl(Me.TextBox发射频率.Text), CDbl(Me.TextBox接收频率.Text))


    End Sub
    '差频的计算
    Sub Get_SFT_Freq(ByVal TX_Freq As Double, ByVal RX_Freq As Double)

        ' Direction index 0 means TX equals RX. In that case the offset text is left as it was and
        ' is not zeroed.
        If TX_Freq = RX_Freq Then
            ComboBox差频方向.SelectedIndex = 0
        Else
            ' Index 2 means TX is below RX and index 1 means TX is above RX. For example, TX
            ' 145.60000 and RX 145.00000 give index 1 and offset "000.60000" after rounding to
            ' five decimals.
            If TX_Freq < RX_Freq Then
                ComboBox差频方向.SelectedIndex = 2
            Else
                ComboBox差频方向.SelectedIndex = 1
            End If
            TextBox差频值.Text = String.Format("{0:000.00000}", Math.Abs(TX_Freq - RX_Freq))

        End If
    End Sub
    ''' <summary>
    ''' Applies the chosen direction to RX to produce TX. Index 0 copies RX, index 2 subtracts the
    ''' offset and index 1 adds it. For example, RX 145.00000, offset 0.6 and index 2 give TX
    ''' "144.40000". An empty offset counts as 0.
    ''' </summary>
    Private Sub ComboBox差频方向_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox差频方向.LostFocus

        Dim SFTFreq_Temp1 As Double
        If TextBox差频值.Text = "" Then
            SFTFreq_Temp1 = 0
        Else
            SFTFreq_Temp1 = CDbl(Me.TextBox差频值.Text)
        End If
        Select Case ComboBox差频方向.SelectedIndex
            Case 0
                Me.TextBox发射频率.Text = Me.TextBox接收频率.Text
            Case 2
                SFTFreq_Temp1 = CDbl(Me.TextBox接收频率.Text) - SFTFreq_Temp1
                SFTFreq_Temp1 = CDbl(Freq_Change_Value(SFTFreq_Temp1, MaxFreq, MinFreq))
                ' A TX outside the TX/RX bounds comes back as 0. The pair is then reset to
                ' simplex: TX equals RX, the offset is zero and the direction is 0.
                If SFTFreq_Temp1 = 0 Then
                    Me.TextBox发射频率.Text = Me.TextBox接收频率.Text
                    TextBox差频值.Text = String.Format("{0:000.00000}", 0)
                    ComboBox差频方向.SelectedIndex = 0
                Else

                    TextBox发射频率.Text = String.Format("{0:000.00000}", SFTFreq_Temp1)
                End If

            Case 1
                SFTFreq_Temp1 = CDbl(Me.TextBox接收频率.Text) + SFTFreq_Temp1
                SFTFreq_Temp1 = CDbl(Freq_Change_Value(SFTFreq_Temp1, MaxFreq, MinFreq))

                If SFTFreq_Temp1 = 0 Then
                    Me.TextBox发射频率.Text = Me.TextBox接收频率.Text
                    TextBox差频值.Text = String.Format("{0:000.00000}", 0)
                    ComboBox差频方向.SelectedIndex = 0
                Else
                    TextBox发射频率.Text = String.Format("{0:000.00000}", SFTFreq_Temp1)
                End If
        End Select

    End Sub
    ''' <summary>
    ''' The offset is checked against the SFT bounds rather than the TX/RX bounds. A rejected offset
    ''' (0) shows as "000.00000" and, for directions 1 and 2, puts TX on RX. A TX that
    ''' Freq_Change_Value rejects falls back to simplex, as in ComboBox差频方向_LostFocus.
    ''' </summary>
    Private Sub TextBox差频值_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox差频值.LostFocus
        Dim SFTFreq_Temp1 As Double
        If Not IsNumeric(TextBox差频值.Text) Then
            SFTFreq_Temp1 = 0
        Else
            SFTFreq_Temp1 = CDbl(Me.TextBox差频值.Text)
            ' The offset is bounded by SFTMinFreq/SFTMaxFreq. Non-numeric text becomes 0.
            SFTFreq_Temp1 = CDbl(Freq_Change_Value(SFTFreq_Temp1, SFTMaxFreq, SFTMinFreq))

        End If
        ' The normalized offset is written back before the direction is applied. The later CDbl
        ' calls read only the RX box.
        TextBox差频值.Text = String.Format("{0:000.00000}", SFTFreq_Temp1)
        Select Case ComboBox差频方向.SelectedIndex
            Case 0

            Case 2
                SFTFreq_Temp1 = CDbl(Freq_Change_Value(CDbl(Me.TextBox接收频率.Text) - SFTFreq_Temp1, MaxFreq, MinFreq))
                Me.TextBox发射频率.Text = String.Format("{0:000.00000}", SFTFreq_Temp1)

            Case 1
                SFTFreq_Temp1 = CDbl(Freq_Change_Value(CDbl(Me.TextBox接收频率.Text) + SFTFreq_Temp1, MaxFreq, MinFreq))
                Me.TextBox发射频率.Text = String.Format("{0:000.00000}", SFTFreq_Temp1)
        End Select
        ' In cases 1 and 2 the variable now holds the computed TX, so 0 here means
        ' Freq_Change_Value rejected it. Index 0 is excluded because the variable then still holds
        ' the offset.
        If SFTFreq_Temp1 = 0 And ComboBox差频方向.SelectedIndex <> 0 Then
            Me.TextBox发射频率.Text = Me.TextBox接收频率.Text
            TextBox差频值.Text = String.Format("{0:000.00000}", 0)
            ComboBox差频方向.SelectedIndex = 0
        End If
    End Sub
 
    ''' <summary>
    ''' Filters keystrokes for the PTT-ID box. Setting Handled to True discards the key.
    ''' </summary>
    Private Sub TextBoxPTTID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPTTID.KeyPress
        ' Accepts digits, '*', '#', A to D in either case, and Backspace (Chr(8)), which is needed
        ' to delete characters.
        If Char.IsDigit(e.KeyChar) Or CStr(e.KeyChar) = "#" Or CStr(e.KeyChar) = "*" Or CStr(e.KeyChar) = "A" Or CStr(e.KeyChar) = "B" Or CStr(e.KeyChar) = "C" Or CStr(e.KeyChar) = "D" Or e.KeyChar = Chr(8) Or CStr(e.KeyChar) = "a" Or CStr(e.KeyChar) = "b" Or CStr(e.KeyChar) = "c" Or CStr(e.KeyChar) = "d" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

#End Region
#Region "Debug Parameter对码888888888888888888"
    ''' <summary>
    ''' Compares the typed code with a fixed value. A match shows GroupBox7 and a mismatch hides it.
    ''' Messages exist only for en, zh-CHS and zh-CHT. Other cultures see no message, but the
    ''' visibility still changes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox密码.Text = "771081" Then

            Select Case publicva.Language
                Case "en"
                    MsgBox("Congratulations to you, I'm feeling lucky !!!!", vbExclamation, publicva.Type)
                Case "zh-CHS"
                    MsgBox("恭喜你，手气不错哦!!!", vbExclamation, publicva.Type)
                Case "zh-CHT"
                    MsgBox("恭喜你，手氣不錯哦!!!", vbExclamation, publicva.Type)
            End Select

            GroupBox7.Visible = True
        Else
            Select Case publicva.Language
                Case "en"
                    MsgBox("Password is incorrect , please re- enter!!!", vbExclamation, publicva.Type)
                Case "zh-CHS"
                    MsgBox("密码错误，请重输入!!!", vbExclamation, publicva.Type)
                Case "zh-CHT"
                    MsgBox("密碼錯誤請重輸入!!!", vbExclamation, publicva.Type)
            End Select
            GroupBox7.Visible = False
        End If
        ' The entry is cleared on both outcomes, so every attempt starts from an empty box.
        Me.TextBox密码.Text = ""
    End Sub
    ''' <summary>
    ''' Sets the flags for a parameter read. EndEdit commits any cell still being edited, so its
    ''' value is in the grid before the dialog runs.
    ''' </summary>
    Private Sub Button参数读频_Click(sender As System.Object, e As System.EventArgs)
        publicva.F_Debugging = True
        publicva.F_WriteParrword = False
        publicva.F_Debugging_Type = False
        publicva.F_ReadParrword = False
        Me.DataGridView1.EndEdit()
        读频提示框.ShowDialog()
    End Sub

    Private Sub Button参数写频_Click(sender As System.Object, e As System.EventArgs)
        publicva.F_Debugging = True
        publicva.F_WriteParrword = False
        publicva.F_Debugging_Type = False
        publicva.F_ReadParrword = False
        Me.DataGridView1.EndEdit()
        写频提示框.ShowDialog()
    End Sub

#End Region
#Region "Work Mode Only Work when TCXO checkbox be off仅限TCXO频率关闭状态下起作用"

    ''' <summary>
    ''' While CheckBox频率模式开 is unchecked, mode 1 cannot be selected and snaps back to 0. Changing
    ''' SelectedIndex here raises this event once more with index 0, which does nothing.
    ''' </summary>
    Private Sub ComboBox工作模式_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox工作模式.SelectedIndexChanged
        If CheckBox频率模式开.Checked Then Exit Sub
        If Me.ComboBox工作模式.SelectedIndex = 1 Then
            Me.ComboBox工作模式.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Unchecking the box applies the same rule to a mode already set to 1, so the rule holds
    ''' whichever control changes last.
    ''' </summary>
    Private Sub CheckBox频率模式开_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox频率模式开.CheckedChanged
        If CheckBox频率模式开.Checked Then Exit Sub
        If Me.ComboBox工作模式.SelectedIndex = 1 Then
            Me.ComboBox工作模式.SelectedIndex = 0
        End If
    End Sub

#End Region

#Region "Read & Write Parameter 对话框的参数读写 读频写频"

    ''' <summary>
    ''' Each of these handlers sets exactly one of the four publicva flags to True and the rest to
    ''' False, then opens the modal read or write dialog. This handler picks parameter write.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click '写参数
        publicva.F_Debugging_Type = False
        publicva.F_Debugging = True
        publicva.F_WriteParrword = False
        publicva.F_ReadParrword = False
        写频提示框.ShowDialog()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click ' 读参数
        publicva.F_Debugging = True
        publicva.F_Debugging_Type = False
        publicva.F_WriteParrword = False
        publicva.F_ReadParrword = False
        读频提示框.ShowDialog()
    End Sub

    ''' <summary>
    ''' Picks F_Debugging_Type. This is the only write path in which F_Debugging is False and
    ''' F_WriteParrword is also False.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click '写密码
        publicva.F_Debugging_Type = True
        publicva.F_Debugging = False
        publicva.F_WriteParrword = False
        publicva.F_ReadParrword = False
        写频提示框.ShowDialog()
    End Sub

    ''' <summary>
    ''' Picks F_WriteParrword with the write dialog.
    ''' </summary>
    Private Sub Button密码修改_Click(sender As System.Object, e As System.EventArgs) Handles Button密码修改.Click '改密码
        publicva.F_Debugging_Type = False
        publicva.F_Debugging = False
        publicva.F_WriteParrword = True
        publicva.F_ReadParrword = False
        写频提示框.ShowDialog()
    End Sub

    ''' <summary>
    ''' Picks F_ReadParrword and is the only one of these handlers that opens the read dialog for
    ''' password data.
    ''' </summary>
    Private Sub Button读密码_Click(sender As System.Object, e As System.EventArgs) Handles Button读密码.Click '读密码
        publicva.F_Debugging_Type = False
        publicva.F_Debugging = False
        publicva.F_WriteParrword = False
        publicva.F_ReadParrword = True
        读频提示框.ShowDialog()
    End Sub

#End Region
#Region "DataGridView1接收发射亚音频的修改"

    ''' <summary>
    ''' When a valid tone is typed into grid column 2 or 3, it is added to both tone lists and
    ''' stored in the row. A combo cell can only hold values its list contains. Invalid text exits
    ''' without setting e.Cancel.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(sender As System.Object, e As DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        Dim SubToneTxT As Double
        Dim SubToneStr As String
        Dim I_Rowindex = Me.DataGridView1.CurrentCell.RowIndex

        If Me.DataGridView1.CurrentCell.ColumnIndex <> 2 And Me.DataGridView1.CurrentCell.ColumnIndex <> 3 Then Exit Sub

        ' An empty value, or the encode list's first entry, needs no list update.
        If e.FormattedValue = "" Or Column亚音频编码.Items.IndexOf(e.FormattedValue) = 0 Then Exit Sub
        ' The coded form is exactly five characters: 'D', three characters, then 'N' or 'I'. For
        ' example, "D023N" passes, while "D23N" and "D023X" exit.
        If e.FormattedValue.Substring(0, 1) = "D" Then
            SubToneStr = e.FormattedValue
            If SubToneStr.Length <> 5 Then Exit Sub
            If SubToneStr.Substring(0, 1) <> "D" Then Exit Sub
            If SubToneStr.Substring(4, 1) = "N" Or SubToneStr.Substring(4, 1) = "I" Then
            Else
                Exit Sub
            End If
        Else

            Try
                SubToneTxT = CDbl(e.FormattedValue)
            Catch ex As Exception
                Exit Sub
            End Try

            ' Numeric tones must lie from 63 to 254.1 inclusive.
            If SubToneTxT > 254.1 Or SubToneTxT < 63 Then
                Exit Sub
            End If
            ' "###.0" keeps one decimal. For example, 88.5 gives "88.5" and 100 gives "100.0", so
            ' the same tone always maps to one list entry.
            SubToneStr = String.Format("{0:###.0}", SubToneTxT)
        End If
        ' Column index 2 is Column亚音频解码 and index 3 is Column亚音频编码. A new tone goes into both
        ' lists, so either column can later select it.
        If Me.DataGridView1.CurrentCell.ColumnIndex = 2 Then


            If Column亚音频解码.Items.Contains(SubToneStr) = False Then
                Column亚音频解码.Items.Add(SubToneStr)
                Me.DataGridView1.Item("Column亚音频解码", I_Rowindex).Value = SubToneStr

                If Column亚音频编码.Items.Contains(SubToneStr) = False Then
                    Column亚音频编码.Items.Add(SubToneStr)

                End If
            End If
        End If
        If Me.DataGridView1.CurrentCell.ColumnIndex = 3 Then

            If Column亚音频编码.Items.Contains(SubToneStr) = False Then
                Column亚音频编码.Items.Add(SubToneStr)
                Me.DataGridView1.Item("Column亚音频编码", I_Rowindex).Value = SubToneStr

                If Column亚音频解码.Items.Contains(SubToneStr) = False Then
                    Column亚音频解码.Items.Add(SubToneStr)
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Only D, N, I, digits, '.' and Backspace (Chr(8)) reach ComboBox亚音频编码, so only the characters
    ''' of the two tone forms can be typed.
    ''' </summary>
    Private Sub ComboBox亚音频编码_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox亚音频编码.KeyPress
        ' Lowercase d, n and i are rejected here, unlike the PTT-ID filter, so the coded form is
        ' always typed in uppercase.
        If CStr(e.KeyChar) = "D" Or CStr(e.KeyChar) = "N" Or CStr(e.KeyChar) = "I" Or Char.IsDigit(e.KeyChar) Or CStr(e.KeyChar) = "." Or e.KeyChar = Chr(8) Then

            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same two tone forms as the grid check, but here invalid text resets the box to its first
    ''' list entry instead of being left alone.
    ''' </summary>
    Private Sub ComboBox亚音频解码_Validating(sender As Object, e As CancelEventArgs) Handles ComboBox亚音频解码.Validating

        Dim SubToneTxT As Double
        Dim SubToneStr As String
        SubToneStr = ComboBox亚音频解码.Text
        ' AndAlso keeps Substring off an empty string. Empty text goes to the numeric branch,
        ' where CDbl throws and the box resets.
        If SubToneStr.Length > 0 AndAlso SubToneStr.Substring(0, 1) = "D" Then
            If SubToneStr.Length <> 5 Then
                ComboBox亚音频解码.Text = CStr(ComboBox亚音频解码.Items(0))
                Exit Sub
            End If
            If SubToneStr.Substring(4, 1) = "N" Or SubToneStr.Substring(4, 1) = "I" Then

            Else
                ComboBox亚音频解码.Text = CStr(ComboBox亚音频解码.Items(0))
                Exit Sub
            End If

        Else
            Try
                SubToneTxT = CDbl(SubToneStr)
            Catch ex As Exception
                ComboBox亚音频解码.Text = CStr(ComboBox亚音频解码.Items(0))
                Exit Sub

            End Try
            If SubToneTxT > 254.1 Or SubToneTxT < 63 Then
                ComboBox亚音频解码.Text = CStr(ComboBox亚音频解码.Items(0))
                Exit Sub
            End If
            ' A valid numeric tone is rewritten in the list's one-decimal form. A valid coded form
            ' is kept as typed.
            ComboBox亚音频解码.Text = String.Format("{0:###.0}", SubToneTxT)

        End If
    End Sub


#End Region
End Class
