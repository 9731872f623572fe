Partial Public Class SplashScreen1

    ''' <summary>
    ''' Runs once when the splash form loads, so the label shows assembly metadata instead of any
    ''' designer text.
    ''' </summary>
    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title and the full version string are joined by one space.
        TitleLabel.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString()
    End Sub
End Class
