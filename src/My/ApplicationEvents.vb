Namespace My

    ' The following events are available for MyApplication:
    ' 
    ' Startup: Raised when the application starts, before the startup form is created.
    ' Shutdown: Raised after all application forms are closed.  This event is not raised if the application terminates abnormally.
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' My.Settings hooks its save on exit to the My.Application of the thread that reads it first.
            ' Read it here, before Loading_2's BackgroundWorker does, so that this application saves it.
            Dim settings = My.Settings
        End Sub

    End Class

End Namespace
