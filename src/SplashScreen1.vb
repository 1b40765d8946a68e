Partial Class SplashScreen1
    ''' <summary>
    ''' Fills the splash labels from the assembly info. The version label's own text is the format
    ''' string, and only major and minor go into it.
    ''' </summary>
    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Nutzt die Assemblyklasse, um die Anwendungsinformationen auf den Text
        ' auf dem Startbildschirm zu setzen.
        ' Überarbeiten der Projektinformationen (Benutzerdefinierte Konstanten) ändert die Darstellung der 
        ' Zeichenfolgen der verschiedenen Bezeichungsinformationen im Startbildschirm

        'Anwendungstitel
        If My.Application.Info.Title <> "" Then
            ' Only an empty title falls back to the assembly name.
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            'Wenn der Anwendungstitel fehlt, Namen der ausführbaren Datei ohne Erweiterung verwenden
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        'Versionsnummer wie folgt formatieren: version.major.minor
        ' z.B. Build- und Überarbeitungsnummern ausblenden
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)


        'Copyright-Info
        Copyright.Text = My.Application.Info.Copyright

    End Sub

End Class
