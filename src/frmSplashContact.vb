Public NotInheritable Class frmSplashContact

    Private Sub splContact_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Imposta il testo di sostegno sulla finestra di dialogo al caricamento dell'applicazione in fase di esecuzione.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ' With no title set, the assembly name is shown.
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' The designer text is the format template and is overwritten here; version 2.5 shows as
        ' Versione 2.05.
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        lblInfo.Text = My.Application.Info.Copyright
    End Sub

End Class
