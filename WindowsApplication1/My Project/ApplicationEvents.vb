Namespace My
    ' The following events are available for MyApplication:
    ' Startup, Shutdown, UnhandledException, StartupNextInstance, NetworkAvailabilityChanged.
    Partial Friend Class MyApplication

        ' Mono ends the program on an unhandled error where .NET shows this dialog, so show it here.
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Using dialog As New ThreadExceptionDialog(e.Exception)
                e.ExitApplication = (dialog.ShowDialog() = DialogResult.Abort)
            End Using
        End Sub

    End Class
End Namespace
