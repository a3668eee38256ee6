Namespace My
    Partial Friend Class MyApplication

        ''' <summary>
        ''' The global application exception handler: shows what no handler caught and keeps the
        ''' application running.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MsgBox(e.Exception.Message)
            e.ExitApplication = False
        End Sub

    End Class
End Namespace
