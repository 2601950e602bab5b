Namespace My

    Partial Friend Class MyApplication

        'Sprache setzen, bevor die Formulare erstellt werden
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            SetCulture()
        End Sub
    End Class
End Namespace
