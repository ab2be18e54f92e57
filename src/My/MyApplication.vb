' Handles any unhandled exception by showing the error text in a message box, recording the exitf
' flag in saved settings, and then ending the application.
Namespace My

    Partial Friend Class MyApplication
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Dim istr As String
            istr = "Error accessing resource. Please retry. If the problem persists, please contact support."
            istr = istr & vbCrLf & "To recover any lost data, please login to last profile after you restart the application."
            istr = istr & vbCrLf & "Error details" & vbCrLf & e.Exception.Message.ToString

            MsgBox(istr, MsgBoxStyle.Information, "Information")
            ' Saved before exit so the flag persists into the next run.
            My.Settings.exitf = True
            My.Settings.Save()
            ' Setting this tells the application framework to close once the handler returns.
            e.ExitApplication = True
        End Sub

    End Class

End Namespace
