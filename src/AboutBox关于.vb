''' <summary>
''' Fills its labels from My.Application.Info on load, putting "Version " before the version string,
''' and closes itself when OKButton is clicked.
''' </summary>
Public NotInheritable Class AboutBox关于

    '框体在加载时显示程序的标题、版本和版权

    Private Sub AboutBox关于_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LabelTitle.Text = My.Application.Info.Title
        LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        LabelCopyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
