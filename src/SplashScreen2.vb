Public NotInheritable Class SplashScreen2

    '框体在加载时设置用于在运行时显示的程序信息的文本

    Private Sub SplashScreen2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '正确设置标签的文本。
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' The label's designer text is the format template, so with a template of "{0}.{1}" and
        ' version 2.5 the label shows "2.5".
        Version.Text = String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        Copyright.Text = My.Application.Info.Copyright
    End Sub

End Class
