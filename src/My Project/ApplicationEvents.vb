Namespace My
    ' The application framework's events.
    Partial Friend Class MyApplication
        ''' <summary>
        ''' A failed send (wrong password, no server) throws out of Form1.sendbutton_Click. As .NET's
        ''' own dialog does, the error is shown and the program goes on, so Form1 stays open for a
        ''' retry; under Mono an unhandled exception would end the program instead.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
            e.ExitApplication = False
        End Sub
    End Class
End Namespace
