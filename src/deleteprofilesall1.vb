' Form for deleting a profile other than the one in use. On load it lists the distinct names in
' tblprofilesall1 and disables Button1 unless at least two are listed. Button1 requires a
' selection, refuses the current profile and checks the chosen name with the password in TextBox1
' through profilesall11.checkprofile. Only then does it delete that profile's rows from sixteen
' tables and reload the list.
Imports System.Data.SqlServerCe

Public Class deleteprofilesall1

    Private Sub deleteprofilesall1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadcombo1()
        Try
            ' Selecting index 0 throws when the list is empty; the catch leaves the combo with no
            ' selection.
            ComboBox1.SelectedIndex = 0
        Catch ex As Exception

        End Try
        ' Fewer than two names disables Button1 and shows the same message Button1_Click gives for
        ' the current profile.
        If ComboBox1.Items.Count < 2 Then
            MsgBox("You can not delete your own profile.", MsgBoxStyle.Information, "Information")
            Button1.Enabled = False

        End If


    End Sub
    Sub loadcombo1()
        ComboBox1.Items.Clear()
        Using cnt5 As New SqlCeConnection
            cnt5.ConnectionString = My.Settings.Test12ConnectionString
            cnt5.Open()


            Dim cmd As New SqlCeCommand
            cmd.Connection = cnt5
            ' DISTINCT collapses repeated profile names so each appears once in the combo.
            cmd.CommandText = "Select distinct profiles1 from tblprofilesall1"
            Dim rd As SqlCeDataReader = cmd.ExecuteReader
            Do While rd.Read

                ComboBox1.Items.Add(rd.GetString(0))


            Loop
            rd.Close()
            cnt5.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Takes the profile from the combo rather than a parameter, so it relies on Button1_Click
    ''' having checked that an item is selected. It clears the same twelve tables as
    ''' deleteprofilec1.deleteprofiles1 plus tax, tax1, tblassets1 and tblassetstr1, with no
    ''' transaction, so a failure partway leaves earlier tables emptied.
    ''' </summary>
    Sub deleteprofiles1()
        Dim profile1 As String
        profile1 = ComboBox1.SelectedItem.ToString
        Using cnt1 As New SqlCeConnection
            cnt1.ConnectionString = My.Settings.Test12ConnectionString
            cnt1.Open()


            Dim cmd1 As New SqlCeCommand
            cmd1.Connection = cnt1
            cmd1.Parameters.AddWithValue("@profile", If(profile1, ""))
            cmd1.CommandText = "Delete from tblprofilesall1 where profiles1=@profile"

            cmd1.ExecuteNonQuery()


            cmd1.CommandText = "Delete from tr1 where profile=@profile"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "Delete from tr11 where profiles1=@profile"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "Delete from category1 where profile=@profile"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "Delete from rules1 where profile=@profile"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "Delete from essentials1 where profile=@profile"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "Delete from friendsall1 where profiles1=@profile"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "Delete from friendstr1 where profiles1=@profile"
            cmd1.ExecuteNonQuery()

            cmd1.CommandText = "Delete from tbalances1 where profile=@profile"
            cmd1.ExecuteNonQuery()

            cmd1.CommandText = "Delete from tblfam1 where profiles1=@profile"
            cmd1.ExecuteNonQuery()

            cmd1.CommandText = "Delete from securities1 where profile=@profile"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "Delete from sec1 where profile=@profile"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "Delete from tax where profile=@profile"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "Delete from tax1 where profile=@profile"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "Delete from tblassets1 where profiles1=@profile"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "Delete from tblassetstr1 where profiles1=@profile"
            cmd1.ExecuteNonQuery()

        End Using
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If ComboBox1.SelectedIndex < 0 Then
            MsgBox("Please select a profile to delete", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        If ComboBox1.SelectedItem.ToString = My.Settings.profile Then
            MsgBox("You can not delete your own profile.", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        Dim s1 As New profilesall11
        ' checkprofile sets My.Settings.profile to the name it checks; the profile in use is kept.
        Dim profile0 As String = My.Settings.profile
        If s1.checkprofile(ComboBox1.SelectedItem.ToString, TextBox1.Text) Then
            My.Settings.profile = profile0
            deleteprofiles1()
            MsgBox("Profile deleted", MsgBoxStyle.Information, "Information")
            ' The list is reloaded with the deleted name gone and the first name selected; Button1
            ' is disabled once fewer than two names remain, as on load.
            loadcombo1()
            Try
                ComboBox1.SelectedIndex = 0
            Catch ex As Exception

            End Try
            If ComboBox1.Items.Count < 2 Then
                Button1.Enabled = False
            End If
        Else
            ' Restored on this branch too, so a failed check also leaves the profile in use
            ' unchanged.
            My.Settings.profile = profile0
            MsgBox("Invalid profile name and password", MsgBoxStyle.Information, "Information")
        End If
    End Sub
End Class
