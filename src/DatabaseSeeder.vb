Imports System.Data.SqlServerCe
Public Class DatabaseSeeder

    ''' <summary>
    ''' Clears category1 and tax, runs the default category seeder, then inserts the eleven
    ''' deduction codes. Because the deletes come first, running this again leaves the same set
    ''' rather than duplicates.
    ''' </summary>
    Sub install1()
        Dim cmd As SqlCeCommand
        Dim myconnection As SqlCeConnection
        myconnection = New SqlCeConnection
        ' Both methods read this same setting, so they always write to the same database; the
        ' connection is opened here, before the Try, and stays open for every statement below.
        myconnection.ConnectionString = My.Settings.Test11ConnectionString
        myconnection.Open()
        cmd = New SqlCeCommand
        ' One command is reused for every statement by swapping CommandText; no transaction is
        ' attached, so each ExecuteNonQuery stands alone and a failure midway leaves the tables
        ' partly emptied or partly filled.
        cmd.Connection = myconnection
        Try
        ' Neither delete has a WHERE clause, so every row of each table is removed, including any
        ' rows added after an earlier run.
        cmd.CommandText = "delete from category1"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "delete from tax"
        cmd.ExecuteNonQuery()
        ' Runs after both tables are emptied, so its rows are not removed by the deletes above.
        Dim cc As New DefaultCategorySeeder
        cc.adddefault1()
        ' Only taxp1 is given a value, so any other columns of tax get whatever the table defines
        ' for them; the eleven codes are fixed literals, so no parameters are needed.
        cmd.CommandText = "insert into tax(taxp1) values('80CC')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into tax(taxp1) values('80CCC')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into tax(taxp1) values('80CCD')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into tax(taxp1) values('80D')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into tax(taxp1) values('80DD')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into tax(taxp1) values('80DDB')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into tax(taxp1) values('80E')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into tax(taxp1) values('80G')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into tax(taxp1) values('80GGA')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into tax(taxp1) values('80GGC')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into tax(taxp1) values('80U')"
        cmd.ExecuteNonQuery()
        Finally
        ' With no Catch, an exception from any statement still reaches the caller, but only after
        ' this block has disposed the command and closed the connection.
        cmd.Dispose()
        myconnection.Close()
        myconnection.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Appends default payee rules to trules1 without clearing it first. Each call adds the whole
    ''' list again, and Macy is inserted twice per call. Nothing runs in a transaction, so a failure
    ''' leaves the rows inserted so far.
    ''' </summary>
    Sub loaddefault1()
        Dim cmd As SqlCeCommand
        Dim myconnection As SqlCeConnection
        myconnection = New SqlCeConnection
        myconnection.ConnectionString = My.Settings.Test11ConnectionString
        myconnection.Open()
        ' As in install1, a single command without parameters runs each insert in order, each one
        ' on its own.
        cmd = New SqlCeCommand
        cmd.Connection = myconnection
        Try
        ' Each row pairs a payee text with a category name; nothing here checks that the category
        ' exists in category1.
        cmd.CommandText = "insert into trules1(payee,category) values('Safeway','Grocery')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('Chevron','Gas')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('Shell','Gas')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('Starbucks','Dining Out')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('cafe','Dining Out')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('restaurant','Dining Out')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('bistro','Dining Out')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('food','Dining Out')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('pharmacy','Healthcare')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('grocery','Grocery')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('Penny','Shopping')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('Macy','Shopping')"
        cmd.ExecuteNonQuery()
        ' Counting both Macy inserts, each call adds 19 rows: an empty table holds 19 after one
        ' call and 38 after two, four of them Macy.
        cmd.CommandText = "insert into trules1(payee,category) values('Macy','Shopping')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('Nordstrom','Shopping')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('Trading','Grocery')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('Fred','Grocery')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('Albertsons','Grocery')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('Costco','Grocery')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "insert into trules1(payee,category) values('Mayuri','Grocery')"
        cmd.ExecuteNonQuery()
        Finally
        ' Cleanup runs whether or not an insert throws; the exception itself is not handled here
        ' and passes on to the caller.
        cmd.Dispose()
        myconnection.Close()
        myconnection.Dispose()
        End Try
    End Sub

End Class
