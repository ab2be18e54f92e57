' Deletes every row belonging to one profile from twelve tables of the Test12 database, starting
' with its entry in tblprofilesall1.
Imports System.Data.SqlServerCe

Public Class deleteprofilec1

    Sub deleteprofiles1(ByVal profile1 As String)
        Using cnt1 As New SqlCeConnection
            cnt1.ConnectionString = My.Settings.Test12ConnectionString
            cnt1.Open()


            Dim cmd1 As New SqlCeCommand
            cmd1.Connection = cnt1
            ' The single @profile parameter is reused by each DELETE because only CommandText
            ' changes; a Nothing argument is sent as an empty string. The column is profile in
            ' some tables and profiles1 in others, as each statement spells it.
            cmd1.Parameters.AddWithValue("@profile", If(profile1, ""))
            cmd1.CommandText = "Delete from tblprofilesall1 where profiles1=@profile"

            ' No transaction wraps the deletes, so each takes effect as it runs and an exception
            ' partway leaves earlier tables cleared and skips the rest.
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


        End Using
    End Sub

End Class
