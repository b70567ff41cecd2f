Namespace My
    ' The following events are available for MyApplication:
    ' UnhandledException: Raised if the application encounters an unhandled exception.
    Partial Friend Class MyApplication

        ''' <summary>
        ''' Keeps the program running and shows the error in the error report dialog, from which the
        ''' user can send it.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            e.ExitApplication = False
            ErrorReport.RichTextBox1.Text = e.Exception.ToString()
            ErrorReport.Show()
        End Sub

    End Class
End Namespace
