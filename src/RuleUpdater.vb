' Recomputes the category, description and essentials1 columns of tr1 and then tr11 from the payee
' lookup tables rules1, tax1 and essentials1. Each pass first blanks the three columns, then
' streams one lookup table on a first connection while running parameterized updates matched on
' payee through a second connection. updateall handles tr1, then calls update1 for tr11 and
' finally frm.loadtrrules1. If anything throws, the connections are closed and the later steps do
' not run.
Imports System.Data.SqlServerCe
Public Class RuleUpdater

    ''' <summary>
    ''' Payees with no rules1 entry end up in category 'Misc' with an empty description and
    ''' essentials1. When a lookup table has several rows for one payee, the row read last wins,
    ''' because each update overwrites the one before it.
    ''' </summary>
    Sub updateall()
        Dim cmd11, cmd2 As SqlCeCommand
        Dim myconnection11, myconnection2 As SqlCeConnection
        Dim frm As New defaultcategories1
        myconnection11 = New SqlCeConnection
        myconnection11.ConnectionString = My.Settings.Test11ConnectionString
        Dim dr1 As SqlCeDataReader = Nothing
        myconnection11.Open()
        Try
        cmd11 = New SqlCeCommand
        cmd11.Connection = myconnection11
        myconnection2 = New SqlCeConnection
        myconnection2.ConnectionString = My.Settings.Test11ConnectionString
        ' The reader stays open on myconnection11 for each whole loop, so the updates go through
        ' this separate connection.
        myconnection2.Open()
        cmd2 = New SqlCeCommand
        cmd2.Connection = myconnection2
        cmd2.CommandText = "update tr1 set category='Misc'"
        cmd2.ExecuteNonQuery()
        cmd2.CommandText = "update tr1 set description=''"
        cmd2.ExecuteNonQuery()
        cmd2.CommandText = "update tr1 set essentials1=''"
        cmd2.ExecuteNonQuery()

        cmd11.CommandText = "Select payee,category from rules1"
        dr1 = cmd11.ExecuteReader
        While dr1.Read = True
            cmd2.CommandText = "update tr1 set category=@category where payee=@payee"
            cmd2.Parameters.Clear()
            ' Unlike the later passes and update1, this pass does not trim, so payee must match
            ' tr1 exactly as stored. A NULL in either column makes GetString throw, and updates
            ' already run are not rolled back.
            cmd2.Parameters.AddWithValue("@category", dr1.GetString(1))
            cmd2.Parameters.AddWithValue("@payee", dr1.GetString(0))
            cmd2.ExecuteNonQuery()
        End While
        dr1.Close()

        cmd11.CommandText = "Select payee,tax from tax1"
        dr1 = cmd11.ExecuteReader
        While dr1.Read = True
            cmd2.CommandText = "update tr1 set description=@description where payee=@payee"
            cmd2.Parameters.Clear()
            cmd2.Parameters.AddWithValue("@description", Trim(dr1.GetString(1)))
            cmd2.Parameters.AddWithValue("@payee", Trim(dr1.GetString(0)))
            cmd2.ExecuteNonQuery()
        End While
        dr1.Close()

        cmd11.CommandText = "Select payee,category from essentials1"
        dr1 = cmd11.ExecuteReader
        While dr1.Read = True
            cmd2.CommandText = "update tr1 set essentials1=@essentials where payee=@payee"
            cmd2.Parameters.Clear()
            cmd2.Parameters.AddWithValue("@essentials", Trim(dr1.GetString(1)))
            cmd2.Parameters.AddWithValue("@payee", Trim(dr1.GetString(0)))
            cmd2.ExecuteNonQuery()
        End While
        Finally
            ' myconnection2 is still Nothing if the failure came before it was created, hence the
            ' check.
            If dr1 IsNot Nothing Then dr1.Close()
            myconnection11.Close()
            If myconnection2 IsNot Nothing Then myconnection2.Close()
        End Try
        ' This is reached only when the tr1 pass completed without throwing.
        update1()
        frm.loadtrrules1()
    End Sub

    ''' <summary>
    ''' Runs the same three passes against tr11, but categories are reset to an empty string rather
    ''' than 'Misc', and every looked-up value and payee is trimmed, so unmatched payees are left
    ''' with no category.
    ''' </summary>
    Sub update1()
        Dim cmd11, cmd2 As SqlCeCommand
        Dim myconnection11, myconnection2 As SqlCeConnection
        myconnection11 = New SqlCeConnection
        myconnection11.ConnectionString = My.Settings.Test11ConnectionString
        Dim dr1 As SqlCeDataReader = Nothing
        myconnection11.Open()
        Try
        cmd11 = New SqlCeCommand
        cmd11.Connection = myconnection11
        myconnection2 = New SqlCeConnection
        myconnection2.ConnectionString = My.Settings.Test11ConnectionString
        myconnection2.Open()
        cmd2 = New SqlCeCommand
        cmd2.Connection = myconnection2

        cmd2.CommandText = "update tr11 set category=''"
        cmd2.ExecuteNonQuery()
        cmd2.CommandText = "update tr11 set description=''"
        cmd2.ExecuteNonQuery()
        cmd2.CommandText = "update tr11 set essentials1=''"
        cmd2.ExecuteNonQuery()

        cmd11.CommandText = "Select payee,category from rules1"
        dr1 = cmd11.ExecuteReader
        While dr1.Read = True
            cmd2.CommandText = "update tr11 set category=@category where payee=@payee"
            cmd2.Parameters.Clear()
            cmd2.Parameters.AddWithValue("@category", Trim(dr1.GetString(1)))
            cmd2.Parameters.AddWithValue("@payee", Trim(dr1.GetString(0)))
            cmd2.ExecuteNonQuery()
        End While
        dr1.Close()

        cmd11.CommandText = "Select payee,tax from tax1"
        dr1 = cmd11.ExecuteReader
        While dr1.Read = True
            cmd2.CommandText = "update tr11 set description=@description where payee=@payee"
            cmd2.Parameters.Clear()
            cmd2.Parameters.AddWithValue("@description", Trim(dr1.GetString(1)))
            cmd2.Parameters.AddWithValue("@payee", Trim(dr1.GetString(0)))
            cmd2.ExecuteNonQuery()
        End While
        dr1.Close()

        cmd11.CommandText = "Select payee,category from essentials1"
        dr1 = cmd11.ExecuteReader
        While dr1.Read = True
            cmd2.CommandText = "update tr11 set essentials1=@essentials where payee=@payee"
            cmd2.Parameters.Clear()
            cmd2.Parameters.AddWithValue("@essentials", Trim(dr1.GetString(1)))
            cmd2.Parameters.AddWithValue("@payee", Trim(dr1.GetString(0)))
            cmd2.ExecuteNonQuery()
        End While
        Finally
            If dr1 IsNot Nothing Then dr1.Close()
            myconnection11.Close()
            If myconnection2 IsNot Nothing Then myconnection2.Close()
        End Try
    End Sub

End Class
