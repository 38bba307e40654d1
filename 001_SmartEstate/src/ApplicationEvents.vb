Namespace My

    ' The application framework's events for MyApplication.
    ' UnhandledException: an error that a window lets through is shown as WinForms shows it on .NET,
    ' and the program goes on unless the user answers Abort.
    Partial Friend Class MyApplication

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Using dialog As New ThreadExceptionDialog(e.Exception)
                e.ExitApplication = dialog.ShowDialog() = DialogResult.Abort
            End Using
        End Sub

    End Class

End Namespace
