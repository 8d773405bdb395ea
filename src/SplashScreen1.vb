Public NotInheritable Class SplashScreen1

    ''' <summary>
    ''' Title, version and copyright come from My.Application.Info, that is from the assembly
    ''' attributes set in the project file.
    ''' </summary>
    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ApplicationTitle.Text = My.Application.Info.Title
        Version.Text = "Verzija " & My.Application.Info.Version.ToString
        Copyright.Text = My.Application.Info.Copyright
    End Sub

End Class
