'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tablecategory1 As category1DataTable
    
    Private tabletbalances1 As tbalances1DataTable
    
    Private tableessentials1 As essentials1DataTable
    
    Private tablerules1 As rules1DataTable
    
    Private tablesec1 As sec1DataTable
    
    Private tablesecurities1 As securities1DataTable
    
    Private tabletax As taxDataTable
    
    Private tabletax1 As tax1DataTable
    
    Private tabletbalances11 As tbalances11DataTable
    
    Private tabletblv1 As tblv1DataTable
    
    Private tabletr1 As tr1DataTable
    
    Private tabletr11 As tr11DataTable
    
    Private tabletblfam1 As tblfam1DataTable
    
    Private tabletbletr1 As tbletr1DataTable
    
    Private tablesecurities11 As securities11DataTable
    
    Private tablesec11 As sec11DataTable
    
    Private tablebillesotf1 As billesotf1DataTable
    
    Private tablebillsr1 As billsr1DataTable
    
    Private tablefriendsall1 As friendsall1DataTable
    
    Private tablefriendstr11 As friendstr11DataTable
    
    Private tabletblassets1 As tblassets1DataTable
    
    Private tabletblassetstr1 As tblassetstr1DataTable
    
    Private tablefriendstr1 As friendstr1DataTable
    
    Private tableexchange1 As exchange1DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("category1")) Is Nothing) Then
                MyBase.Tables.Add(New category1DataTable(ds.Tables("category1")))
            End If
            If (Not (ds.Tables("tbalances1")) Is Nothing) Then
                MyBase.Tables.Add(New tbalances1DataTable(ds.Tables("tbalances1")))
            End If
            If (Not (ds.Tables("essentials1")) Is Nothing) Then
                MyBase.Tables.Add(New essentials1DataTable(ds.Tables("essentials1")))
            End If
            If (Not (ds.Tables("rules1")) Is Nothing) Then
                MyBase.Tables.Add(New rules1DataTable(ds.Tables("rules1")))
            End If
            If (Not (ds.Tables("sec1")) Is Nothing) Then
                MyBase.Tables.Add(New sec1DataTable(ds.Tables("sec1")))
            End If
            If (Not (ds.Tables("securities1")) Is Nothing) Then
                MyBase.Tables.Add(New securities1DataTable(ds.Tables("securities1")))
            End If
            If (Not (ds.Tables("tax")) Is Nothing) Then
                MyBase.Tables.Add(New taxDataTable(ds.Tables("tax")))
            End If
            If (Not (ds.Tables("tax1")) Is Nothing) Then
                MyBase.Tables.Add(New tax1DataTable(ds.Tables("tax1")))
            End If
            If (Not (ds.Tables("tbalances11")) Is Nothing) Then
                MyBase.Tables.Add(New tbalances11DataTable(ds.Tables("tbalances11")))
            End If
            If (Not (ds.Tables("tblv1")) Is Nothing) Then
                MyBase.Tables.Add(New tblv1DataTable(ds.Tables("tblv1")))
            End If
            If (Not (ds.Tables("tr1")) Is Nothing) Then
                MyBase.Tables.Add(New tr1DataTable(ds.Tables("tr1")))
            End If
            If (Not (ds.Tables("tr11")) Is Nothing) Then
                MyBase.Tables.Add(New tr11DataTable(ds.Tables("tr11")))
            End If
            If (Not (ds.Tables("tblfam1")) Is Nothing) Then
                MyBase.Tables.Add(New tblfam1DataTable(ds.Tables("tblfam1")))
            End If
            If (Not (ds.Tables("tbletr1")) Is Nothing) Then
                MyBase.Tables.Add(New tbletr1DataTable(ds.Tables("tbletr1")))
            End If
            If (Not (ds.Tables("securities11")) Is Nothing) Then
                MyBase.Tables.Add(New securities11DataTable(ds.Tables("securities11")))
            End If
            If (Not (ds.Tables("sec11")) Is Nothing) Then
                MyBase.Tables.Add(New sec11DataTable(ds.Tables("sec11")))
            End If
            If (Not (ds.Tables("billesotf1")) Is Nothing) Then
                MyBase.Tables.Add(New billesotf1DataTable(ds.Tables("billesotf1")))
            End If
            If (Not (ds.Tables("billsr1")) Is Nothing) Then
                MyBase.Tables.Add(New billsr1DataTable(ds.Tables("billsr1")))
            End If
            If (Not (ds.Tables("friendsall1")) Is Nothing) Then
                MyBase.Tables.Add(New friendsall1DataTable(ds.Tables("friendsall1")))
            End If
            If (Not (ds.Tables("friendstr11")) Is Nothing) Then
                MyBase.Tables.Add(New friendstr11DataTable(ds.Tables("friendstr11")))
            End If
            If (Not (ds.Tables("tblassets1")) Is Nothing) Then
                MyBase.Tables.Add(New tblassets1DataTable(ds.Tables("tblassets1")))
            End If
            If (Not (ds.Tables("tblassetstr1")) Is Nothing) Then
                MyBase.Tables.Add(New tblassetstr1DataTable(ds.Tables("tblassetstr1")))
            End If
            If (Not (ds.Tables("friendstr1")) Is Nothing) Then
                MyBase.Tables.Add(New friendstr1DataTable(ds.Tables("friendstr1")))
            End If
            If (Not (ds.Tables("exchange1")) Is Nothing) Then
                MyBase.Tables.Add(New exchange1DataTable(ds.Tables("exchange1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property category1() As category1DataTable
        Get
            Return Me.tablecategory1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbalances1() As tbalances1DataTable
        Get
            Return Me.tabletbalances1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property essentials1() As essentials1DataTable
        Get
            Return Me.tableessentials1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rules1() As rules1DataTable
        Get
            Return Me.tablerules1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sec1() As sec1DataTable
        Get
            Return Me.tablesec1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property securities1() As securities1DataTable
        Get
            Return Me.tablesecurities1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tax() As taxDataTable
        Get
            Return Me.tabletax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tax1() As tax1DataTable
        Get
            Return Me.tabletax1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbalances11() As tbalances11DataTable
        Get
            Return Me.tabletbalances11
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblv1() As tblv1DataTable
        Get
            Return Me.tabletblv1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tr1() As tr1DataTable
        Get
            Return Me.tabletr1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tr11() As tr11DataTable
        Get
            Return Me.tabletr11
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblfam1() As tblfam1DataTable
        Get
            Return Me.tabletblfam1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbletr1() As tbletr1DataTable
        Get
            Return Me.tabletbletr1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property securities11() As securities11DataTable
        Get
            Return Me.tablesecurities11
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sec11() As sec11DataTable
        Get
            Return Me.tablesec11
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property billesotf1() As billesotf1DataTable
        Get
            Return Me.tablebillesotf1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property billsr1() As billsr1DataTable
        Get
            Return Me.tablebillsr1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property friendsall1() As friendsall1DataTable
        Get
            Return Me.tablefriendsall1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property friendstr11() As friendstr11DataTable
        Get
            Return Me.tablefriendstr11
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblassets1() As tblassets1DataTable
        Get
            Return Me.tabletblassets1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblassetstr1() As tblassetstr1DataTable
        Get
            Return Me.tabletblassetstr1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property friendstr1() As friendstr1DataTable
        Get
            Return Me.tablefriendstr1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property exchange1() As exchange1DataTable
        Get
            Return Me.tableexchange1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("category1")) Is Nothing) Then
                MyBase.Tables.Add(New category1DataTable(ds.Tables("category1")))
            End If
            If (Not (ds.Tables("tbalances1")) Is Nothing) Then
                MyBase.Tables.Add(New tbalances1DataTable(ds.Tables("tbalances1")))
            End If
            If (Not (ds.Tables("essentials1")) Is Nothing) Then
                MyBase.Tables.Add(New essentials1DataTable(ds.Tables("essentials1")))
            End If
            If (Not (ds.Tables("rules1")) Is Nothing) Then
                MyBase.Tables.Add(New rules1DataTable(ds.Tables("rules1")))
            End If
            If (Not (ds.Tables("sec1")) Is Nothing) Then
                MyBase.Tables.Add(New sec1DataTable(ds.Tables("sec1")))
            End If
            If (Not (ds.Tables("securities1")) Is Nothing) Then
                MyBase.Tables.Add(New securities1DataTable(ds.Tables("securities1")))
            End If
            If (Not (ds.Tables("tax")) Is Nothing) Then
                MyBase.Tables.Add(New taxDataTable(ds.Tables("tax")))
            End If
            If (Not (ds.Tables("tax1")) Is Nothing) Then
                MyBase.Tables.Add(New tax1DataTable(ds.Tables("tax1")))
            End If
            If (Not (ds.Tables("tbalances11")) Is Nothing) Then
                MyBase.Tables.Add(New tbalances11DataTable(ds.Tables("tbalances11")))
            End If
            If (Not (ds.Tables("tblv1")) Is Nothing) Then
                MyBase.Tables.Add(New tblv1DataTable(ds.Tables("tblv1")))
            End If
            If (Not (ds.Tables("tr1")) Is Nothing) Then
                MyBase.Tables.Add(New tr1DataTable(ds.Tables("tr1")))
            End If
            If (Not (ds.Tables("tr11")) Is Nothing) Then
                MyBase.Tables.Add(New tr11DataTable(ds.Tables("tr11")))
            End If
            If (Not (ds.Tables("tblfam1")) Is Nothing) Then
                MyBase.Tables.Add(New tblfam1DataTable(ds.Tables("tblfam1")))
            End If
            If (Not (ds.Tables("tbletr1")) Is Nothing) Then
                MyBase.Tables.Add(New tbletr1DataTable(ds.Tables("tbletr1")))
            End If
            If (Not (ds.Tables("securities11")) Is Nothing) Then
                MyBase.Tables.Add(New securities11DataTable(ds.Tables("securities11")))
            End If
            If (Not (ds.Tables("sec11")) Is Nothing) Then
                MyBase.Tables.Add(New sec11DataTable(ds.Tables("sec11")))
            End If
            If (Not (ds.Tables("billesotf1")) Is Nothing) Then
                MyBase.Tables.Add(New billesotf1DataTable(ds.Tables("billesotf1")))
            End If
            If (Not (ds.Tables("billsr1")) Is Nothing) Then
                MyBase.Tables.Add(New billsr1DataTable(ds.Tables("billsr1")))
            End If
            If (Not (ds.Tables("friendsall1")) Is Nothing) Then
                MyBase.Tables.Add(New friendsall1DataTable(ds.Tables("friendsall1")))
            End If
            If (Not (ds.Tables("friendstr11")) Is Nothing) Then
                MyBase.Tables.Add(New friendstr11DataTable(ds.Tables("friendstr11")))
            End If
            If (Not (ds.Tables("tblassets1")) Is Nothing) Then
                MyBase.Tables.Add(New tblassets1DataTable(ds.Tables("tblassets1")))
            End If
            If (Not (ds.Tables("tblassetstr1")) Is Nothing) Then
                MyBase.Tables.Add(New tblassetstr1DataTable(ds.Tables("tblassetstr1")))
            End If
            If (Not (ds.Tables("friendstr1")) Is Nothing) Then
                MyBase.Tables.Add(New friendstr1DataTable(ds.Tables("friendstr1")))
            End If
            If (Not (ds.Tables("exchange1")) Is Nothing) Then
                MyBase.Tables.Add(New exchange1DataTable(ds.Tables("exchange1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecategory1 = CType(MyBase.Tables("category1"),category1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecategory1) Is Nothing) Then
                Me.tablecategory1.InitVars
            End If
        End If
        Me.tabletbalances1 = CType(MyBase.Tables("tbalances1"),tbalances1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbalances1) Is Nothing) Then
                Me.tabletbalances1.InitVars
            End If
        End If
        Me.tableessentials1 = CType(MyBase.Tables("essentials1"),essentials1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableessentials1) Is Nothing) Then
                Me.tableessentials1.InitVars
            End If
        End If
        Me.tablerules1 = CType(MyBase.Tables("rules1"),rules1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablerules1) Is Nothing) Then
                Me.tablerules1.InitVars
            End If
        End If
        Me.tablesec1 = CType(MyBase.Tables("sec1"),sec1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesec1) Is Nothing) Then
                Me.tablesec1.InitVars
            End If
        End If
        Me.tablesecurities1 = CType(MyBase.Tables("securities1"),securities1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesecurities1) Is Nothing) Then
                Me.tablesecurities1.InitVars
            End If
        End If
        Me.tabletax = CType(MyBase.Tables("tax"),taxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletax) Is Nothing) Then
                Me.tabletax.InitVars
            End If
        End If
        Me.tabletax1 = CType(MyBase.Tables("tax1"),tax1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletax1) Is Nothing) Then
                Me.tabletax1.InitVars
            End If
        End If
        Me.tabletbalances11 = CType(MyBase.Tables("tbalances11"),tbalances11DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbalances11) Is Nothing) Then
                Me.tabletbalances11.InitVars
            End If
        End If
        Me.tabletblv1 = CType(MyBase.Tables("tblv1"),tblv1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblv1) Is Nothing) Then
                Me.tabletblv1.InitVars
            End If
        End If
        Me.tabletr1 = CType(MyBase.Tables("tr1"),tr1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletr1) Is Nothing) Then
                Me.tabletr1.InitVars
            End If
        End If
        Me.tabletr11 = CType(MyBase.Tables("tr11"),tr11DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletr11) Is Nothing) Then
                Me.tabletr11.InitVars
            End If
        End If
        Me.tabletblfam1 = CType(MyBase.Tables("tblfam1"),tblfam1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblfam1) Is Nothing) Then
                Me.tabletblfam1.InitVars
            End If
        End If
        Me.tabletbletr1 = CType(MyBase.Tables("tbletr1"),tbletr1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbletr1) Is Nothing) Then
                Me.tabletbletr1.InitVars
            End If
        End If
        Me.tablesecurities11 = CType(MyBase.Tables("securities11"),securities11DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesecurities11) Is Nothing) Then
                Me.tablesecurities11.InitVars
            End If
        End If
        Me.tablesec11 = CType(MyBase.Tables("sec11"),sec11DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesec11) Is Nothing) Then
                Me.tablesec11.InitVars
            End If
        End If
        Me.tablebillesotf1 = CType(MyBase.Tables("billesotf1"),billesotf1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablebillesotf1) Is Nothing) Then
                Me.tablebillesotf1.InitVars
            End If
        End If
        Me.tablebillsr1 = CType(MyBase.Tables("billsr1"),billsr1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablebillsr1) Is Nothing) Then
                Me.tablebillsr1.InitVars
            End If
        End If
        Me.tablefriendsall1 = CType(MyBase.Tables("friendsall1"),friendsall1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablefriendsall1) Is Nothing) Then
                Me.tablefriendsall1.InitVars
            End If
        End If
        Me.tablefriendstr11 = CType(MyBase.Tables("friendstr11"),friendstr11DataTable)
        If (initTable = true) Then
            If (Not (Me.tablefriendstr11) Is Nothing) Then
                Me.tablefriendstr11.InitVars
            End If
        End If
        Me.tabletblassets1 = CType(MyBase.Tables("tblassets1"),tblassets1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblassets1) Is Nothing) Then
                Me.tabletblassets1.InitVars
            End If
        End If
        Me.tabletblassetstr1 = CType(MyBase.Tables("tblassetstr1"),tblassetstr1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblassetstr1) Is Nothing) Then
                Me.tabletblassetstr1.InitVars
            End If
        End If
        Me.tablefriendstr1 = CType(MyBase.Tables("friendstr1"),friendstr1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablefriendstr1) Is Nothing) Then
                Me.tablefriendstr1.InitVars
            End If
        End If
        Me.tableexchange1 = CType(MyBase.Tables("exchange1"),exchange1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableexchange1) Is Nothing) Then
                Me.tableexchange1.InitVars
            End If
        End If
    End Sub
    
End Class
