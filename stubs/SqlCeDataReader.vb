' Stand-in for Microsoft SQL Server Compact (System.Data.SqlServerCe): the data reader. It holds the
' whole result read from Npgsql, so that the program can keep several readers open on one connection
' and run commands while reading, as SQL CE allowed. GetValue gives the values as Npgsql gives them;
' the typed getters convert (count(*) is bigint and sum() numeric in PostgreSQL).
Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeDataReader
        Inherits Common.DbDataReader

        Private Class ResultSet
            Public Names() As String
            Public Types() As Type
            Public TypeNames() As String
            Public Rows As New List(Of Object())
        End Class

        Private ReadOnly _sets As New List(Of ResultSet)
        Private ReadOnly _records As Integer
        Private ReadOnly _closeWith As SqlCeConnection
        Private _set As Integer
        Private _row As Integer = -1
        Private _closed As Boolean

        Friend Sub New(r As Global.Npgsql.NpgsqlDataReader, closeWith As SqlCeConnection)
            _closeWith = closeWith
            Do
                Dim n As Integer = r.FieldCount
                If n > 0 OrElse _sets.Count = 0 Then
                    Dim s As New ResultSet()
                    ReDim s.Names(n - 1), s.Types(n - 1), s.TypeNames(n - 1)
                    For i As Integer = 0 To n - 1
                        s.Names(i) = r.GetName(i)
                        s.Types(i) = r.GetFieldType(i)
                        s.TypeNames(i) = r.GetDataTypeName(i)
                    Next
                    While r.Read()
                        Dim v(n - 1) As Object
                        r.GetValues(v)
                        s.Rows.Add(v)
                    End While
                    If n > 0 AndAlso _sets.Count = 1 AndAlso _sets(0).Names.Length = 0 Then _sets.Clear()
                    _sets.Add(s)
                End If
            Loop While r.NextResult()
            _records = r.RecordsAffected
        End Sub

        Private ReadOnly Property Current As ResultSet
            Get
                Return _sets(_set)
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            If _closed Then Throw New InvalidOperationException("The reader is closed.")
            If _row < Current.Rows.Count Then _row += 1
            Return _row < Current.Rows.Count
        End Function

        Public Overrides Function NextResult() As Boolean
            If _set + 1 >= _sets.Count Then Return False
            _set += 1
            _row = -1
            Return True
        End Function

        Public Overrides Sub Close()
            If _closed Then Return
            _closed = True
            If _closeWith IsNot Nothing Then _closeWith.Close()
        End Sub

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _closed
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _records
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return Current.Rows.Count > 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return Current.Names.Length
            End Get
        End Property

        Public Overrides Function GetName(ordinal As Integer) As String
            Return Current.Names(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            For i As Integer = 0 To Current.Names.Length - 1
                If String.Equals(Current.Names(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Throw New IndexOutOfRangeException(name)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return Current.Types(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return Current.TypeNames(ordinal)
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            If _closed OrElse _row < 0 OrElse _row >= Current.Rows.Count Then
                Throw New InvalidOperationException("No data exists for the row/column.")
            End If
            Return Current.Rows(_row)(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return TypeOf GetValue(ordinal) Is DBNull
        End Function

        ' A value for the typed getters: like SQL CE they refuse a NULL.
        Private Function NotNull(ordinal As Integer) As Object
            Dim v As Object = GetValue(ordinal)
            If TypeOf v Is DBNull Then Throw New SqlTypes.SqlNullValueException()
            Return v
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return Convert.ToBoolean(NotNull(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return Convert.ToByte(NotNull(ordinal))
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return Convert.ToChar(NotNull(ordinal))
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return Convert.ToDateTime(NotNull(ordinal))
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return Convert.ToDecimal(NotNull(ordinal))
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return Convert.ToDouble(NotNull(ordinal))
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return Convert.ToSingle(NotNull(ordinal))
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Dim v As Object = NotNull(ordinal)
            If TypeOf v Is Guid Then Return CType(v, Guid)
            Return New Guid(v.ToString())
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return Convert.ToInt16(NotNull(ordinal))
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            ' Convert also takes a string or a decimal here, rounding 2.5 to 2, whereas SQL CE
            ' throws InvalidCastException when the column is not already an Int32.
            Return Convert.ToInt32(NotNull(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return Convert.ToInt64(NotNull(ordinal))
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return Convert.ToString(NotNull(ordinal))
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Dim b() As Byte = CType(NotNull(ordinal), Byte())
            If buffer Is Nothing Then Return b.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, b.Length - dataOffset)))
            Array.Copy(b, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Dim s As String = GetString(ordinal)
            If buffer Is Nothing Then Return s.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, s.Length - dataOffset)))
            s.CopyTo(CInt(dataOffset), buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New Common.DbEnumerator(Me)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            ' This schema table has only five columns, with ColumnSize always -1 and AllowDBNull
            ' always True, whereas SQL CE's also gives real column sizes, key and base-table
            ' columns, and nullability from the table definition.
            Dim t As New DataTable("SchemaTable")
            t.Columns.Add("ColumnName", GetType(String))
            t.Columns.Add("ColumnOrdinal", GetType(Integer))
            t.Columns.Add("ColumnSize", GetType(Integer))
            t.Columns.Add("DataType", GetType(Type))
            t.Columns.Add("AllowDBNull", GetType(Boolean))
            For i As Integer = 0 To FieldCount - 1
                t.Rows.Add(GetName(i), i, -1, GetFieldType(i), True)
            Next
            Return t
        End Function
    End Class

End Namespace
