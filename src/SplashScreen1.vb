''' <summary>
''' Shown by My.Application while Form_Main loads, and closed by it.
''' </summary>
Public NotInheritable Class SplashScreen1
    Private Sub SplashScreen1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ApplicationTitle.Text = application_Name
    End Sub
End Class
