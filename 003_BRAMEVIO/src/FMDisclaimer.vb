''' <summary>
''' Splash screen that the application framework shows while FMMain loads
''' (My/MyApplication.Designer.vb, OnCreateSplashScreen).
''' </summary>
Public NotInheritable Class FMDisclaimer

    Private Sub FMDisclaimer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTitel.Text = My.Application.Info.Title
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

End Class
