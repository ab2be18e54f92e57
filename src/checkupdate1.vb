' Downloads a version number from a fixed web address into a temp file and compares it with 0.09.
' A message box then tells the user whether an update is available, and Button1 starts the check.
Imports System.Net
Public Class checkupdate1

    Public Sub checkupdates()
        Me.Cursor = Cursors.WaitCursor
        Dim myTempFile As String
        Dim myWebClient As New WebClient
        Dim vers As String
        myTempFile = My.Computer.FileSystem.GetTempFileName
        Try
            myWebClient.DownloadFile("http://www.updates-vendor.example/version1.txt", myTempFile)
            vers = My.Computer.FileSystem.ReadAllText(myTempFile)
            My.Computer.FileSystem.DeleteFile(myTempFile)
            ' Any value above 0.09, such as 0.1, reports an update. Text that does not parse as a
            ' number falls into the Catch below.
            If Convert.ToDouble(vers) > 0.09 Then MsgBox("Updates available", MsgBoxStyle.Information, "Information") Else MsgBox("No update is available", MsgBoxStyle.Information, "Information")
        Catch excep As Exception
            MsgBox("Error. " & excep.Message.ToString, MsgBoxStyle.Information, "Information")
        End Try
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        checkupdates()
    End Sub
End Class
