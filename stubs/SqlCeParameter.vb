' Stand-in for Microsoft SQL Server Compact (System.Data.SqlServerCe): parameter and parameter
' collection. The type settings are kept but not used: values go to PostgreSQL as untyped text.
Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeParameter
        Inherits Common.DbParameter

        Private _name As String = ""
        Private _value As Object
        Private _sqlDbType As SqlDbType = SqlDbType.NVarChar
        Private _dbType As DbType = DbType.String
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _nullable As Boolean
        Private _size As Integer
        Private _sourceColumn As String = ""
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current
        Private _nullMapping As Boolean
        Private _precision As Byte
        Private _scale As Byte

        Public Sub New()
        End Sub

        Public Sub New(parameterName As String, value As Object)
            _name = parameterName
            _value = value
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                       isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                       sourceVersion As DataRowVersion, value As Object)
            _name = parameterName
            SqlDbType = dbType
            _size = size
            _sourceColumn = sourceColumn
            _direction = direction
            _nullable = isNullable
            _precision = precision
            _scale = scale
            _sourceVersion = sourceVersion
            _value = value
        End Sub

        Public Overrides Property ParameterName As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = If(value, "")
            End Set
        End Property

        Public Overrides Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                ' Setting a value leaves DbType and SqlDbType as they were, so a parameter made
                ' from a name and a value reports String and NVarChar, whereas SQL CE infers the
                ' type from the value when none was set.
                _value = value
            End Set
        End Property

        Public Property SqlDbType As SqlDbType
            Get
                Return _sqlDbType
            End Get
            Set(value As SqlDbType)
                ' Only the listed types get a matching DbType, and any other, such as SmallInt,
                ' TinyInt, UniqueIdentifier or Image, gives DbType.String, whereas SQL CE maps
                ' each to its own DbType (Int16, Byte, Guid, Binary).
                _sqlDbType = value
                Select Case value
                    Case SqlDbType.Int : _dbType = DbType.Int32
                    Case SqlDbType.BigInt : _dbType = DbType.Int64
                    Case SqlDbType.Real : _dbType = DbType.Single
                    Case SqlDbType.Float : _dbType = DbType.Double
                    Case SqlDbType.Decimal, SqlDbType.Money : _dbType = DbType.Decimal
                    Case SqlDbType.DateTime : _dbType = DbType.DateTime
                    Case SqlDbType.Bit : _dbType = DbType.Boolean
                    Case Else : _dbType = DbType.String
                End Select
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Return _dbType
            End Get
            Set(value As DbType)
                ' Setting DbType leaves SqlDbType unchanged, whereas SQL CE also sets the matching
                ' SqlDbType.
                _dbType = value
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            SqlDbType = SqlDbType.NVarChar
        End Sub

        Public Overrides Property Direction As ParameterDirection
            Get
                Return _direction
            End Get
            Set(value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean
            Get
                Return _nullable
            End Get
            Set(value As Boolean)
                _nullable = value
            End Set
        End Property

        Public Overrides Property Size As Integer
            Get
                Return _size
            End Get
            Set(value As Integer)
                _size = value
            End Set
        End Property

        Public Overrides Property Precision As Byte
            Get
                Return _precision
            End Get
            Set(value As Byte)
                _precision = value
            End Set
        End Property

        Public Overrides Property Scale As Byte
            Get
                Return _scale
            End Get
            Set(value As Byte)
                _scale = value
            End Set
        End Property

        Public Overrides Property SourceColumn As String
            Get
                Return _sourceColumn
            End Get
            Set(value As String)
                _sourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean
            Get
                Return _nullMapping
            End Get
            Set(value As Boolean)
                _nullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property
    End Class

    Public NotInheritable Class SqlCeParameterCollection
        Inherits Common.DbParameterCollection

        Private ReadOnly _list As New List(Of SqlCeParameter)

        Public Overloads Function Add(value As SqlCeParameter) As SqlCeParameter
            _list.Add(value)
            Return value
        End Function

        Public Overloads Overrides Function Add(value As Object) As Integer
            _list.Add(CType(value, SqlCeParameter))
            Return _list.Count - 1
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, value))
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Default Public Shadows Property Item(index As Integer) As SqlCeParameter
            Get
                Return _list(index)
            End Get
            Set(value As SqlCeParameter)
                _list(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(parameterName As String) As SqlCeParameter
            Get
                Dim i As Integer = IndexOf(parameterName)
                If i < 0 Then Throw New IndexOutOfRangeException("No parameter named " & parameterName)
                Return _list(i)
            End Get
            Set(value As SqlCeParameter)
                _list(IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _list
            End Get
        End Property

        Public Overrides Sub Clear()
            _list.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_list, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _list.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As Common.DbParameter
            Return _list(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As Common.DbParameter
            Return Item(parameterName)
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _list.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        ' Names match with or without the leading @, ignoring case.
        Public Overrides Function IndexOf(parameterName As String) As Integer
            Dim n As String = If(parameterName, "").TrimStart("@"c)
            For i As Integer = 0 To _list.Count - 1
                If String.Equals(_list(i).ParameterName.TrimStart("@"c), n, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _list.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _list.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _list.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _list.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As Common.DbParameter)
            _list(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As Common.DbParameter)
            _list(IndexOf(parameterName)) = CType(value, SqlCeParameter)
        End Sub
    End Class

End Namespace
