Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Object"
    Delegate Sub DelegateForm(ByVal name As String)
#End Region

#Region "事件方法"
    Private Sub ComboBox亚音频解码_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox亚音频解码.KeyPress
        If CStr(e.KeyChar) = "D" Or CStr(e.KeyChar) = "N" Or CStr(e.KeyChar) = "I" Or _
            Char.IsDigit(e.KeyChar) Or CStr(e.KeyChar) = "." Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub ComboBox亚音频编码_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ComboBox亚音频编码.Validating
        Dim C_Data As Double
        Dim Text As String = ComboBox亚音频编码.Text
        ' Example: "D023N" is kept as typed, while "D023X" or "D23N" falls back to Items(0).
        If Text.Length > 0 AndAlso Text.Substring(0, 1) = "D" Then
            If Text.Length <> 5 Then
                ComboBox亚音频编码.Text = ComboBox亚音频编码.Items.Item(0)
            ElseIf Text.Substring(4, 1) = "N" Or Text.Substring(4, 1) = "I" Then

            Else
                ComboBox亚音频编码.Text = ComboBox亚音频编码.Items.Item(0)
            End If
        Else
            Try
                C_Data = CDbl(Text)
            Catch ex As Exception
                ComboBox亚音频编码.Text = ComboBox亚音频编码.Items.Item(0)
                Return
            End Try
            If (C_Data > 254.1) Or (C_Data < 63.0) Then
                ComboBox亚音频编码.Text = ComboBox亚音频编码.Items.Item(0)
                Return
            End If
            ' Example: "67" becomes "67.0"; "300" or "abc" never gets here and resets to Items(0).
            ComboBox亚音频编码.Text = String.Format("{0:###.0}", C_Data)
        End If
    End Sub
#End Region

End Class
