''' <summary>
''' Progress dialog for writing channel data over the serial port. Button1 prepares the data through
''' Form1, starts the write at an address chosen by publicva's mode flags and sizes the progress
''' bar. Button2 stops the write and closes the dialog. The window fades in once shown and fades out
''' while closing.
''' </summary>
Public Class 写频提示框

    '点击停止写频
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.RSR232_Exit()              '停止写频
        Button1.Enabled = True          '允许写频操作
        ProgressBar写频.Value = 0       '写频进度为0
        Me.Close()
    End Sub

    '写频时的进度显示表格的淡出
    Private Sub 写频提示框_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Steps down from 1.0 by 0.1 with a 50 ms pause, about eleven steps; DoEvents keeps
        ' messages flowing during the blocking loop.
        Dim I As Double = 1.0
        Do
            System.Threading.Thread.Sleep(50)
            Application.DoEvents()
            Me.Opacity = I
            Me.Refresh()
            I = I - 0.1
        Loop While I >= 0
        e.Cancel = False
    End Sub
    '写频时的进度显示表格的初始化
    Private Sub 写频提示框_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Label1.Text = "Byte:    0000"
        ' Starting invisible lets the Shown fade-in begin from 0.
        Me.Opacity = 0
        Me.Refresh()
    End Sub

    '写频时的进度显示表格的淡入
    Private Sub 写频提示框_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim i As Double = 0.0
        Do
            System.Threading.Thread.Sleep(50)
            Application.DoEvents()
            Me.Opacity = i
            Me.Refresh()
            i = i + 0.1
        Loop While i <= 1
    End Sub

    '点击开始写频
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Form1.Channel_Data_Write()      '处理数据，准备发送
        ' Flags are tested in this order, so F_Debugging wins if several are set.
        If publicva.F_Debugging Then
            Form1.RSR232_Start(C_UART_COM_WRITEDATA, publicva.Debug_I2CAddress_TAB(0) \ 256, publicva.Debug_I2CAddress_TAB(0) Mod 256) '启动写频
            Me.ProgressBar写频.Maximum = UBound(publicva.Debug_I2CAddress_TAB) * C_UART_RWDATALength
        ElseIf publicva.F_Debugging_Type Then
            Form1.RSR232_Start(C_UART_COM_WRITEDATA, 0, 0)  '启动写频
            Me.ProgressBar写频.Maximum = publicva.C_DataTABSum
        ElseIf publicva.F_WriteParrword Then
            Form1.RSR232_Start(C_UART_COM_WRITEDATA, publicva.Parrword_I2CAddress_TAB(0) \ 256, publicva.Parrword_I2CAddress_TAB(0) Mod 256)  '启动写频之前先把密码写完再进行写频
            Me.ProgressBar写频.Maximum = UBound(publicva.Parrword_I2CAddress_TAB) * C_UART_RWDATALength
        Else
            ' Default write starts at page 0, address 32, sets F_ReadSerialNo and uses a fixed
            ' maximum of 5400.
            Form1.RSR232_Start(C_UART_COM_WRITEDATA, 0, 32)
            publicva.F_ReadSerialNo = True
            Me.ProgressBar写频.Maximum = 5400
        End If

        ' Read right after the start call, so a failed port open closes the dialog instead of
        ' disabling Button1.
        If F_COM_OpenFailed = True Then
            Me.Close()
        Else
            Me.Button1.Enabled = False          '禁止写频操作
            Me.ProgressBar写频.Value = 0        '写频进度为0
        End If

    End Sub

End Class
