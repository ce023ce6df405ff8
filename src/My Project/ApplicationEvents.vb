Namespace My
    Partial Friend Class MyApplication

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            e.ExitApplication = False
            ShowCriticalError()
        End Sub

        ''' <summary>
        ''' A step that fails with an error nothing handles brings up the critical error window over
        ''' a disabled Form1; closing it re-enables Form1, and its OK ends the program.
        ''' </summary>
        Friend Shared Sub ShowCriticalError()
            Form1.Enabled = False
            Form10.ShowDialog()
        End Sub
    End Class
End Namespace
