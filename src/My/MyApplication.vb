' Forces US English culture on the main thread when the application starts.
Namespace My
    Partial Friend Class MyApplication
        Private Sub MyApplication_Startup(sender As Object, e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Number and date formatting and parsing on this thread then ignore the system's
            ' regional settings.
            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-us")
        End Sub
    End Class
End Namespace
