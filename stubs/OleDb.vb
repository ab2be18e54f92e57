' Stand-in for the Jet OLEDB Excel provider: System.Data.OleDb with "Provider=Microsoft.Jet.OLEDB.4.0;
' Data Source=<file>;Extended Properties="Excel 8.0;HDR=YES;"", as TransactionManager.importicici1,
' appenda and appendaciti use it. This namespace OleDb is global, so Visual Basic finds it for the
' program's "OleDb.OleDbConnection" before the one under its System.Data import. Only the members the
' program calls are here, and only the query "Select * from [Sheet1$]": the rows of the named sheet's
' used range, the first of them taken as column names (HDR=YES). The workbook
' (.xls or .xlsx) is read through ExcelDataReader; an empty cell reads as DBNull.

Namespace OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Workbook As Excel.Workbook

        Public Sub Open()
            If Workbook IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = ConnectionString
            Dim source As Object = Nothing
            If Not builder.TryGetValue("Data Source", source) OrElse CStr(source).Trim() = "" Then
                Throw New InvalidOperationException("The connection string names no Data Source.")
            End If
            Workbook = Excel.Workbook.Load(CStr(source).Trim())
        End Sub

        Public Sub Close()
            Workbook = Nothing
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection

        Public Function ExecuteReader() As OleDbDataReader
            If Connection Is Nothing OrElse Connection.Workbook Is Nothing Then
                Throw New InvalidOperationException("ExecuteReader requires an open Connection.")
            End If
            Dim m = Regex.Match(If(CommandText, ""), "^\s*select\s+\*\s+from\s+\[(.+)\$\]\s*;?\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New NotSupportedException("Only ""Select * from [Sheet$]"" is supported: " & CommandText)
            Dim name = m.Groups(1).Value
            Dim sheet = Connection.Workbook.Sheets.Find(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
            If sheet Is Nothing Then
                Throw New InvalidOperationException("The Microsoft Jet database engine could not find the object '" & name &
                    "$'. Make sure the object exists and that you spell its name and the path name correctly.")
            End If
            Return New OleDbDataReader(sheet.Rows)
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly rows As New List(Of Object())
        Private current As Integer = -1
        Private closed As Boolean

        ' Keeps the sheet's used range below its header row: from the first to the last non-empty row
        ' and column.
        Friend Sub New(ByVal sheet As List(Of Object()))
            Dim firstRow = -1, lastRow = -1, firstCol = Integer.MaxValue, lastCol = -1
            For r = 0 To sheet.Count - 1
                For c = 0 To sheet(r).Length - 1
                    If sheet(r)(c) IsNot Nothing Then
                        If firstRow < 0 Then firstRow = r
                        lastRow = r
                        firstCol = Math.Min(firstCol, c)
                        lastCol = Math.Max(lastCol, c)
                    End If
                Next
            Next
            If firstRow < 0 Then Return
            For r = firstRow + 1 To lastRow
                Dim row(lastCol - firstCol) As Object
                For c = firstCol To lastCol
                    row(c - firstCol) = If(c < sheet(r).Length AndAlso sheet(r)(c) IsNot Nothing, sheet(r)(c), DBNull.Value)
                Next
                rows.Add(row)
            Next
        End Sub

        Public Function Read() As Boolean
            If closed Then Throw New InvalidOperationException("Invalid attempt to call Read when reader is closed.")
            If current < rows.Count Then current += 1
            Return current < rows.Count
        End Function

        Public Function GetValue(ByVal ordinal As Integer) As Object
            If closed OrElse current < 0 OrElse current >= rows.Count Then
                Throw New InvalidOperationException("No data exists for the row/column.")
            End If
            Return rows(current)(ordinal)
        End Function

        Public Sub Close()
            closed = True
        End Sub
    End Class

End Namespace
