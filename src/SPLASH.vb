Public Class SPLASH

    Private Sub SPLASH_Load(sender As Object, e As EventArgs) Handles Me.Load

        'Title, version and copyright from the assembly's information
        ApplicationTitle.Text = My.Application.Info.Title
        Version.Text = "Version " & My.Application.Info.Version.ToString()
        Copyright.Text = My.Application.Info.Copyright

    End Sub

End Class
