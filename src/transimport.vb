Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Net
Public Class transimport
    ''' <summary>
    ''' On load, qifall1.loadaccounts1 fills ComboBox1 with the accounts. Setting SelectedIndex to 0
    ''' throws when the list is empty, so the Catch works as the "no accounts" check and disables
    ''' Button5, which starts the download and import.
    ''' </summary>
    Private Sub transimport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim obact As New qifall1
        obact.loadaccounts1(ComboBox1)
        Try
            ComboBox1.SelectedIndex = 0
        Catch ex As Exception
            MsgBox("Please add accounts", MsgBoxStyle.Information, "Information")
            Button5.Enabled = False
        End Try
    End Sub

#Region "Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
#End Region
#Region "Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)"
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region
#Region "Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)"
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region
#Region "Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click"
    ''' <summary>
    ''' This only puts the chosen path into TextBox2. Nothing is written here; downloadfile later
    ''' saves to whatever path TextBox2 then holds. If the dialog is cancelled, the previous text
    ''' stays.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim obs As New SaveFileDialog
        With obs
            .Title = "Please select the location to save"
            .Filter = "CSV Files|*.csv"
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        End With
        If obs.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox2.Text = obs.FileName
        End If
    End Sub
#End Region
#Region "Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click"
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Cursor = Cursors.WaitCursor
        downloadfile()
        Me.Cursor = Cursors.Default
    End Sub
#End Region
#Region "Public Sub downloadfile()"
    ''' <summary>
    ''' Inputs are checked in a fixed order: account, save path, username, password. The method
    ''' stops at the first empty one with a message, so the web request only runs when all four are
    ''' present.
    ''' </summary>
    Public Sub downloadfile()
        Dim status1 As Boolean = True
        If ComboBox1.SelectedIndex < 0 Then
            MsgBox("Please select accounts.", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        If TextBox2.Text = "" Then
            MsgBox("Please select location.", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        If TextBox3.Text = "" Then
            MsgBox("Please select username.", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        If TextBox4.Text = "" Then
            MsgBox("Please select password.", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim obk1 As New WebClient
        ' EscapeDataString stops characters in the credentials from breaking the query string; for
        ' example, "a&b" is sent as "a%26b" instead of starting a new parameter.
        Dim imgURL1 As String = "http://www.sync-host.example/transactions_new/csv12.aspx?userid=" & Uri.EscapeDataString(TextBox3.Text) & "&password=" & Uri.EscapeDataString(TextBox4.Text)
        Try
            ' DownloadFile writes the server's response to the TextBox2 path. Any exception,
            ' whether network, path or access, resets the cursor and leaves before anything is
            ' imported.
            obk1.DownloadFile(imgURL1, TextBox2.Text)
        Catch ex As Exception
            status1 = False
            MsgBox("File download error. Select a different save filename." & ex.Message.ToString, MsgBoxStyle.Information, "Information")
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        If status1 = True Then

            ' Any exception from parsing or saving the downloaded file lands here and is reported
            ' as a login problem. A successful download only shows that the server answered, not
            ' that it accepted the credentials.
            Try
                loadtransall1()
                MsgBox("Transactions imported successfully.", MsgBoxStyle.Information, "Information")
            Catch ex As Exception
                MsgBox("Error. Check the username and password.", MsgBoxStyle.Information, "Information")
            End Try
        End If
        Me.Cursor = Cursors.Arrow
    End Sub
#End Region
#Region "Public Sub loadtransall1()"
    ''' <summary>
    ''' The saved file is parsed into tr1 under the selected account's text, and then
    ''' TransactionManager.updateall runs. That order means updateall only runs after every record
    ''' has been inserted.
    ''' </summary>
    Public Sub loadtransall1()
        If ComboBox1.SelectedIndex > -1 Then
            Me.Cursor = Cursors.WaitCursor

            Dim obt2 As New transimportc1
            obt2.readfile1(TextBox2.Text, ComboBox1.SelectedItem.ToString)
            Dim obk4 As New TransactionManager
            obk4.updateall()
            Try
                ' With VB default form instances, Close disposes transall1, and the next reference
                ' creates a fresh form that loads the newly imported rows. The Try keeps a failed
                ' Close from stopping the refresh.
                transall1.Close()
            Catch ex As Exception

            End Try
            transall1.MdiParent = MDIParent1
            transall1.Show()
            Me.Cursor = Cursors.Default
        Else

        End If
    End Sub
#End Region

#Region "Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click"
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub
#End Region
End Class
