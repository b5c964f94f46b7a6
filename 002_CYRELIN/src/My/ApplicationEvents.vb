Namespace My

    Partial Friend Class MyApplication

        ' An error that leaves an event handler is shown and the program goes on, as the framework's
        ' error dialog lets it on Windows; under Mono the program would otherwise end.
        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            ' A thread the runtime is ending (its abort) is no handler's error: it is left to end.
            If TypeOf e.Exception Is Threading.ThreadAbortException Then Return
            e.ExitApplication = False
            MsgBox(e.Exception.Message, MsgBoxStyle.Information)
        End Sub
    End Class
End Namespace
