Namespace My

    Partial Friend Class MyApplication

        ' A call that fails in a handler, such as a refused login, is reported and the program goes
        ' on, as the Windows Forms exception dialog lets it.
        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
            e.ExitApplication = False
        End Sub
    End Class
End Namespace
