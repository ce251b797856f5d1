''' <summary>
''' Dialog that starts a read through Form1.RSR232_Start and tracks it with a progress bar, fading
''' in when shown and out when closing. Button1 picks the start address and bar maximum from the
''' F_Debugging or F_ReadParrword tables, or a fixed default, then disables itself. Button2 calls
''' Form1.RSR232_Exit, re-enables Button1 and closes.
''' </summary>
Public Class 读频提示框


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.RSR232_Exit()
        Me.Button1.Enabled = True
        Me.ProgressBar读频.Value = 0
        Me.Close()
    End Sub

    Private Sub 读频提示框_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Eleven 40 ms steps block the UI thread about 0.4 s, with DoEvents letting queued
        ' messages run between them.
        For Opacity As Double = 1 To 0 Step -0.1
            System.Threading.Thread.Sleep(40)
            Application.DoEvents()
            Me.Opacity = Opacity
            Me.Refresh()
        Next
        e.Cancel = False
    End Sub

    Private Sub 读频提示框_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        Me.Label1.Text = "Byte:    0000"
        ' Starting fully transparent lets the Shown handler fade the form in from nothing.
        Me.Opacity = 0
        Me.Refresh()
    End Sub

    Private Sub 读频提示框_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        For Opacity As Double = 0 To 1 Step 0.1
            System.Threading.Thread.Sleep(40)
            Application.DoEvents()
            Me.Opacity = Opacity
            Me.Refresh()
        Next
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If F_Debugging Then
            ' The 16-bit address is split into high and low bytes, so 4660 becomes 18 and 52.
            Form1.RSR232_Start(C_UART_COM_READDATA, Debug_I2CAddress_TAB(0) \ 256, Debug_I2CAddress_TAB(0) Mod 256)
            Me.ProgressBar读频.Maximum = UBound(Debug_I2CAddress_TAB) * C_UART_RWDATALength
        ElseIf F_ReadParrword Then
            Form1.RSR232_Start(C_UART_COM_READDATA, Parrword_I2CAddress_TAB(0) \ 256, Parrword_I2CAddress_TAB(0) Mod 256)
            Me.ProgressBar读频.Maximum = UBound(Parrword_I2CAddress_TAB) * C_UART_RWDATALength
        Else
            F_ReadSerialNo = True
            Form1.RSR232_Start(C_UART_COM_READDATA, 0, 32)
            Me.ProgressBar读频.Maximum = 5400
        End If

        If F_COM_OpenFailed Then
            Me.Close()
        Else
            Me.Button1.Enabled = False
            Me.ProgressBar读频.Value = 0
        End If

    End Sub


End Class
