Namespace My

    ''' <summary>
    ''' Application framework events: an exception that nothing else catches shows the crash
    ''' reporter, and the program keeps running behind it.
    ''' </summary>
    Partial Friend Class MyApplication

        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            e.ExitApplication = False
            Dim reporter As New CrashReporterForm(e.Exception.ToString())
            reporter.Show()
        End Sub
    End Class
End Namespace
