Public NotInheritable Class SplashScreen

    ''' <summary>
    ''' Version.Text serves as the format template, so this must run only once; version 1.5 shows
    ''' "Versione 1.05".
    ''' </summary>
    Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Imposta il testo delle informazioni di versione dell'applicazione eseguita.
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        'Imposta il testo delle informazioni sul copyright dell'applicazione e il testo descrittivo.
        Copyright.Text = My.Application.Info.Copyright
    End Sub
End Class
