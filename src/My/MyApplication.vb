Namespace My
    Partial Class MyApplication
        Protected Overrides Function OnStartup(eventArgs As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) As Boolean
            ' The MITEZA setting picks the database; the string is rewritten on every start, before the
            ' main form is created.
            If My.Settings.MITEZAVersion Then
                My.Settings.VM2XConnectionString = "Data Source=C:\Users\Public\Documents\MITEZA Instrumente\VM2xMDB\Resources\Database\VM2X.sdf;Password=YOUR_DB_PASSWORD"
            Else
                My.Settings.VM2XConnectionString = "Data Source=C:\Users\Public\Documents\Belvora Torlebex\VM2XDB\Resources\Database\VM2X.sdf;Password=YOUR_DB_PASSWORD"
            End If
            Return MyBase.OnStartup(eventArgs)
        End Function

        Protected Overrides Function OnUnhandledException(e As ApplicationServices.UnhandledExceptionEventArgs) As Boolean
            Return MyBase.OnUnhandledException(e)
        End Function

    End Class
End Namespace
