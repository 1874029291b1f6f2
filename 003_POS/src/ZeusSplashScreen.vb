''' <summary>
''' Splash screen that My.Application shows while frmMain loads: the application's title.
''' </summary>
Public NotInheritable Class ZeusSplashScreen

    Private Sub ZeusSplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ApplicationTitle.Text = My.Application.Info.Title
    End Sub

End Class
