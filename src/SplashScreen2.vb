''' <summary>
''' When loaded, it fills the title and version labels from the application's assembly information.
''' </summary>
Public NotInheritable Class SplashScreen2

    Private Sub SplashScreen2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ApplicationTitle.Text = My.Application.Info.Title
        Version.Text = "Version " & My.Application.Info.Version.ToString
    End Sub
End Class
