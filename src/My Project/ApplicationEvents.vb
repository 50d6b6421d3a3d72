Namespace My
    ' The application framework's events.
    Partial Friend Class MyApplication
        ''' <summary>
        ''' An exception that escapes a handler (such as a malformed address in the settings when
        ''' Form1 sends) is shown and the program goes on, as .NET's own dialog does; under Mono an
        ''' unhandled exception would end the program instead.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
            e.ExitApplication = False
        End Sub
    End Class
End Namespace
