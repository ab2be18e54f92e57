Partial Public Class Test12DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class securities1Row
        Inherits Global.System.Data.DataRow
        
        Private tablesecurities1 As securities1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesecurities1 = CType(Me.Table,securities1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablesecurities1.idColumn),Integer)
            End Get
            Set
                Me(Me.tablesecurities1.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sec1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesecurities1.sec1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sec1' in table 'securities1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesecurities1.sec1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property buy1() As Single
            Get
                Try 
                    Return CType(Me(Me.tablesecurities1.buy1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'buy1' in table 'securities1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesecurities1.buy1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bcom1() As Single
            Get
                Try 
                    Return CType(Me(Me.tablesecurities1.bcom1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bcom1' in table 'securities1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesecurities1.bcom1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sale1() As Single
            Get
                Try 
                    Return CType(Me(Me.tablesecurities1.sale1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sale1' in table 'securities1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesecurities1.sale1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property scom1() As Single
            Get
                Try 
                    Return CType(Me(Me.tablesecurities1.scom1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scom1' in table 'securities1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesecurities1.scom1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property buydate1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesecurities1.buydate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'buydate1' in table 'securities1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesecurities1.buydate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saledate1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesecurities1.saledate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saledate1' in table 'securities1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesecurities1.saledate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesecurities1.qtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty' in table 'securities1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesecurities1.qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comments() As String
            Get
                Try 
                    Return CType(Me(Me.tablesecurities1.commentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comments' in table 'securities1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesecurities1.commentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property profile() As String
            Get
                Try 
                    Return CType(Me(Me.tablesecurities1.profileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profile' in table 'securities1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesecurities1.profileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issec1Null() As Boolean
            Return Me.IsNull(Me.tablesecurities1.sec1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsec1Null()
            Me(Me.tablesecurities1.sec1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbuy1Null() As Boolean
            Return Me.IsNull(Me.tablesecurities1.buy1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbuy1Null()
            Me(Me.tablesecurities1.buy1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbcom1Null() As Boolean
            Return Me.IsNull(Me.tablesecurities1.bcom1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbcom1Null()
            Me(Me.tablesecurities1.bcom1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issale1Null() As Boolean
            Return Me.IsNull(Me.tablesecurities1.sale1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsale1Null()
            Me(Me.tablesecurities1.sale1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isscom1Null() As Boolean
            Return Me.IsNull(Me.tablesecurities1.scom1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setscom1Null()
            Me(Me.tablesecurities1.scom1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbuydate1Null() As Boolean
            Return Me.IsNull(Me.tablesecurities1.buydate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbuydate1Null()
            Me(Me.tablesecurities1.buydate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issaledate1Null() As Boolean
            Return Me.IsNull(Me.tablesecurities1.saledate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsaledate1Null()
            Me(Me.tablesecurities1.saledate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tablesecurities1.qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtyNull()
            Me(Me.tablesecurities1.qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscommentsNull() As Boolean
            Return Me.IsNull(Me.tablesecurities1.commentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcommentsNull()
            Me(Me.tablesecurities1.commentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprofileNull() As Boolean
            Return Me.IsNull(Me.tablesecurities1.profileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprofileNull()
            Me(Me.tablesecurities1.profileColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class taxRow
        Inherits Global.System.Data.DataRow
        
        Private tabletax As taxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletax = CType(Me.Table,taxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxp1() As String
            Get
                Return CType(Me(Me.tabletax.taxp1Column),String)
            End Get
            Set
                Me(Me.tabletax.taxp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property short1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletax.short1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'short1' in table 'tax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletax.short1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property profile() As String
            Get
                Try 
                    Return CType(Me(Me.tabletax.profileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profile' in table 'tax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletax.profileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isshort1Null() As Boolean
            Return Me.IsNull(Me.tabletax.short1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setshort1Null()
            Me(Me.tabletax.short1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprofileNull() As Boolean
            Return Me.IsNull(Me.tabletax.profileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprofileNull()
            Me(Me.tabletax.profileColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tax1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletax1 As tax1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletax1 = CType(Me.Table,tax1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property payee() As String
            Get
                Try 
                    Return CType(Me(Me.tabletax1.payeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payee' in table 'tax1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletax1.payeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletax1.taxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tax' in table 'tax1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletax1.taxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property profile() As String
            Get
                Try 
                    Return CType(Me(Me.tabletax1.profileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profile' in table 'tax1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletax1.profileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspayeeNull() As Boolean
            Return Me.IsNull(Me.tabletax1.payeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpayeeNull()
            Me(Me.tabletax1.payeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxNull() As Boolean
            Return Me.IsNull(Me.tabletax1.taxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxNull()
            Me(Me.tabletax1.taxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprofileNull() As Boolean
            Return Me.IsNull(Me.tabletax1.profileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprofileNull()
            Me(Me.tabletax1.profileColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbalances1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbalances1 As tbalances1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbalances1 = CType(Me.Table,tbalances1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name1() As String
            Get
                Return CType(Me(Me.tabletbalances1.name1Column),String)
            End Get
            Set
                Me(Me.tabletbalances1.name1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acctid() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbalances1.acctidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acctid' in table 'tbalances1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbalances1.acctidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbalances1.type1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type1' in table 'tbalances1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbalances1.type1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property balance() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletbalances1.balanceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'balance' in table 'tbalances1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbalances1.balanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date1() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbalances1.date1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date1' in table 'tbalances1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbalances1.date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property profile() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbalances1.profileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profile' in table 'tbalances1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbalances1.profileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacctidNull() As Boolean
            Return Me.IsNull(Me.tabletbalances1.acctidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacctidNull()
            Me(Me.tabletbalances1.acctidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istype1Null() As Boolean
            Return Me.IsNull(Me.tabletbalances1.type1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settype1Null()
            Me(Me.tabletbalances1.type1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbalanceNull() As Boolean
            Return Me.IsNull(Me.tabletbalances1.balanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbalanceNull()
            Me(Me.tabletbalances1.balanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdate1Null() As Boolean
            Return Me.IsNull(Me.tabletbalances1.date1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdate1Null()
            Me(Me.tabletbalances1.date1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprofileNull() As Boolean
            Return Me.IsNull(Me.tabletbalances1.profileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprofileNull()
            Me(Me.tabletbalances1.profileColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tr1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletr1 As tr1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletr1 = CType(Me.Table,tr1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tabletr1.idColumn),Integer)
            End Get
            Set
                Me(Me.tabletr1.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property payee() As String
            Get
                Try 
                    Return CType(Me(Me.tabletr1.payeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payee' in table 'tr1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr1.payeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property category() As String
            Get
                Try 
                    Return CType(Me(Me.tabletr1.categoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'category' in table 'tr1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr1.categoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletr1.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'tr1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr1.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property links() As String
            Get
                Try 
                    Return CType(Me(Me.tabletr1.linksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'links' in table 'tr1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr1.linksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletr1.dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'tr1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr1.dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amount() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletr1.amountColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amount' in table 'tr1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr1.amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property credit1() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletr1.credit1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'credit1' in table 'tr1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr1.credit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property essentials1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletr1.essentials1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'essentials1' in table 'tr1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr1.essentials1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property accounts1() As String
            Get
                Return CType(Me(Me.tabletr1.accounts1Column),String)
            End Get
            Set
                Me(Me.tabletr1.accounts1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date1() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletr1.date1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date1' in table 'tr1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr1.date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fitid() As String
            Get
                Return CType(Me(Me.tabletr1.fitidColumn),String)
            End Get
            Set
                Me(Me.tabletr1.fitidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property profile() As String
            Get
                Try 
                    Return CType(Me(Me.tabletr1.profileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profile' in table 'tr1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr1.profileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspayeeNull() As Boolean
            Return Me.IsNull(Me.tabletr1.payeeColumn)
        End Function
        
    End Class
    
End Class
