Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("libraryDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class libraryDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_amanat As tbl_amanatDataTable
    
    Private tabletbl_book As tbl_bookDataTable
    
    Private tabletbl_member As tbl_memberDataTable
    
    Private tabletbl_member1 As tbl_member1DataTable
    
    Private tabletbl_member2 As tbl_member2DataTable
    
    Private tabletbl_book1 As tbl_book1DataTable
    
    Private tabletbl_book2 As tbl_book2DataTable
    
    Private tabletbl_member3 As tbl_member3DataTable
    
    Private tabletbl_member4 As tbl_member4DataTable
    
    Private tabletbl_book3 As tbl_book3DataTable
    
    Private tabletbl_amanat1 As tbl_amanat1DataTable
    
    Private tabletbl_member5 As tbl_member5DataTable
    
    Private tabletbl_book4 As tbl_book4DataTable
    
    Private relationtbl_booktbl_amanat As Global.System.Data.DataRelation
    
    Private relationtbl_membertbl_amanat As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("tbl_amanat")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_amanatDataTable(ds.Tables("tbl_amanat")))
            End If
            If (Not (ds.Tables("tbl_book")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_bookDataTable(ds.Tables("tbl_book")))
            End If
            If (Not (ds.Tables("tbl_member")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_memberDataTable(ds.Tables("tbl_member")))
            End If
            If (Not (ds.Tables("tbl_member1")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_member1DataTable(ds.Tables("tbl_member1")))
            End If
            If (Not (ds.Tables("tbl_member2")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_member2DataTable(ds.Tables("tbl_member2")))
            End If
            If (Not (ds.Tables("tbl_book1")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_book1DataTable(ds.Tables("tbl_book1")))
            End If
            If (Not (ds.Tables("tbl_book2")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_book2DataTable(ds.Tables("tbl_book2")))
            End If
            If (Not (ds.Tables("tbl_member3")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_member3DataTable(ds.Tables("tbl_member3")))
            End If
            If (Not (ds.Tables("tbl_member4")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_member4DataTable(ds.Tables("tbl_member4")))
            End If
            If (Not (ds.Tables("tbl_book3")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_book3DataTable(ds.Tables("tbl_book3")))
            End If
            If (Not (ds.Tables("tbl_amanat1")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_amanat1DataTable(ds.Tables("tbl_amanat1")))
            End If
            If (Not (ds.Tables("tbl_member5")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_member5DataTable(ds.Tables("tbl_member5")))
            End If
            If (Not (ds.Tables("tbl_book4")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_book4DataTable(ds.Tables("tbl_book4")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_amanat() As tbl_amanatDataTable
        Get
            Return Me.tabletbl_amanat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_book() As tbl_bookDataTable
        Get
            Return Me.tabletbl_book
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_member() As tbl_memberDataTable
        Get
            Return Me.tabletbl_member
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_member1() As tbl_member1DataTable
        Get
            Return Me.tabletbl_member1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_member2() As tbl_member2DataTable
        Get
            Return Me.tabletbl_member2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_book1() As tbl_book1DataTable
        Get
            Return Me.tabletbl_book1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_book2() As tbl_book2DataTable
        Get
            Return Me.tabletbl_book2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_member3() As tbl_member3DataTable
        Get
            Return Me.tabletbl_member3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_member4() As tbl_member4DataTable
        Get
            Return Me.tabletbl_member4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_book3() As tbl_book3DataTable
        Get
            Return Me.tabletbl_book3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_amanat1() As tbl_amanat1DataTable
        Get
            Return Me.tabletbl_amanat1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_member5() As tbl_member5DataTable
        Get
            Return Me.tabletbl_member5
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_book4() As tbl_book4DataTable
        Get
            Return Me.tabletbl_book4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As libraryDataSet = CType(MyBase.Clone,libraryDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tbl_amanat")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_amanatDataTable(ds.Tables("tbl_amanat")))
            End If
            If (Not (ds.Tables("tbl_book")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_bookDataTable(ds.Tables("tbl_book")))
            End If
            If (Not (ds.Tables("tbl_member")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_memberDataTable(ds.Tables("tbl_member")))
            End If
            If (Not (ds.Tables("tbl_member1")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_member1DataTable(ds.Tables("tbl_member1")))
            End If
            If (Not (ds.Tables("tbl_member2")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_member2DataTable(ds.Tables("tbl_member2")))
            End If
            If (Not (ds.Tables("tbl_book1")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_book1DataTable(ds.Tables("tbl_book1")))
            End If
            If (Not (ds.Tables("tbl_book2")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_book2DataTable(ds.Tables("tbl_book2")))
            End If
            If (Not (ds.Tables("tbl_member3")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_member3DataTable(ds.Tables("tbl_member3")))
            End If
            If (Not (ds.Tables("tbl_member4")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_member4DataTable(ds.Tables("tbl_member4")))
            End If
            If (Not (ds.Tables("tbl_book3")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_book3DataTable(ds.Tables("tbl_book3")))
            End If
            If (Not (ds.Tables("tbl_amanat1")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_amanat1DataTable(ds.Tables("tbl_amanat1")))
            End If
            If (Not (ds.Tables("tbl_member5")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_member5DataTable(ds.Tables("tbl_member5")))
            End If
            If (Not (ds.Tables("tbl_book4")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_book4DataTable(ds.Tables("tbl_book4")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbl_amanat = CType(MyBase.Tables("tbl_amanat"),tbl_amanatDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_amanat) Is Nothing) Then
                Me.tabletbl_amanat.InitVars
            End If
        End If
        Me.tabletbl_book = CType(MyBase.Tables("tbl_book"),tbl_bookDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_book) Is Nothing) Then
                Me.tabletbl_book.InitVars
            End If
        End If
        Me.tabletbl_member = CType(MyBase.Tables("tbl_member"),tbl_memberDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_member) Is Nothing) Then
                Me.tabletbl_member.InitVars
            End If
        End If
        Me.tabletbl_member1 = CType(MyBase.Tables("tbl_member1"),tbl_member1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_member1) Is Nothing) Then
                Me.tabletbl_member1.InitVars
            End If
        End If
        Me.tabletbl_member2 = CType(MyBase.Tables("tbl_member2"),tbl_member2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_member2) Is Nothing) Then
                Me.tabletbl_member2.InitVars
            End If
        End If
        Me.tabletbl_book1 = CType(MyBase.Tables("tbl_book1"),tbl_book1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_book1) Is Nothing) Then
                Me.tabletbl_book1.InitVars
            End If
        End If
        Me.tabletbl_book2 = CType(MyBase.Tables("tbl_book2"),tbl_book2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_book2) Is Nothing) Then
                Me.tabletbl_book2.InitVars
            End If
        End If
        Me.tabletbl_member3 = CType(MyBase.Tables("tbl_member3"),tbl_member3DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_member3) Is Nothing) Then
                Me.tabletbl_member3.InitVars
            End If
        End If
        Me.tabletbl_member4 = CType(MyBase.Tables("tbl_member4"),tbl_member4DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_member4) Is Nothing) Then
                Me.tabletbl_member4.InitVars
            End If
        End If
        Me.tabletbl_book3 = CType(MyBase.Tables("tbl_book3"),tbl_book3DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_book3) Is Nothing) Then
                Me.tabletbl_book3.InitVars
            End If
        End If
        Me.tabletbl_amanat1 = CType(MyBase.Tables("tbl_amanat1"),tbl_amanat1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_amanat1) Is Nothing) Then
                Me.tabletbl_amanat1.InitVars
            End If
        End If
        Me.tabletbl_member5 = CType(MyBase.Tables("tbl_member5"),tbl_member5DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_member5) Is Nothing) Then
                Me.tabletbl_member5.InitVars
            End If
        End If
        Me.tabletbl_book4 = CType(MyBase.Tables("tbl_book4"),tbl_book4DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_book4) Is Nothing) Then
                Me.tabletbl_book4.InitVars
            End If
        End If
        Me.relationtbl_booktbl_amanat = Me.Relations("tbl_booktbl_amanat")
        Me.relationtbl_membertbl_amanat = Me.Relations("tbl_membertbl_amanat")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "libraryDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/libraryDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_amanat = New tbl_amanatDataTable()
        MyBase.Tables.Add(Me.tabletbl_amanat)
        Me.tabletbl_book = New tbl_bookDataTable()
        MyBase.Tables.Add(Me.tabletbl_book)
        Me.tabletbl_member = New tbl_memberDataTable()
        MyBase.Tables.Add(Me.tabletbl_member)
        Me.tabletbl_member1 = New tbl_member1DataTable()
        MyBase.Tables.Add(Me.tabletbl_member1)
        Me.tabletbl_member2 = New tbl_member2DataTable()
        MyBase.Tables.Add(Me.tabletbl_member2)
        Me.tabletbl_book1 = New tbl_book1DataTable()
        MyBase.Tables.Add(Me.tabletbl_book1)
        Me.tabletbl_book2 = New tbl_book2DataTable()
        MyBase.Tables.Add(Me.tabletbl_book2)
        Me.tabletbl_member3 = New tbl_member3DataTable()
        MyBase.Tables.Add(Me.tabletbl_member3)
        Me.tabletbl_member4 = New tbl_member4DataTable()
        MyBase.Tables.Add(Me.tabletbl_member4)
        Me.tabletbl_book3 = New tbl_book3DataTable()
        MyBase.Tables.Add(Me.tabletbl_book3)
        Me.tabletbl_amanat1 = New tbl_amanat1DataTable()
        MyBase.Tables.Add(Me.tabletbl_amanat1)
        Me.tabletbl_member5 = New tbl_member5DataTable()
        MyBase.Tables.Add(Me.tabletbl_member5)
        Me.tabletbl_book4 = New tbl_book4DataTable()
        MyBase.Tables.Add(Me.tabletbl_book4)
        Me.relationtbl_booktbl_amanat = New Global.System.Data.DataRelation("tbl_booktbl_amanat", New Global.System.Data.DataColumn() {Me.tabletbl_book.b_isbnColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_amanat.am_book_isbnColumn}, false)
        Me.Relations.Add(Me.relationtbl_booktbl_amanat)
        Me.relationtbl_membertbl_amanat = New Global.System.Data.DataRelation("tbl_membertbl_amanat", New Global.System.Data.DataColumn() {Me.tabletbl_member.m_codeColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_amanat.am_member_codeColumn}, false)
        Me.Relations.Add(Me.relationtbl_membertbl_amanat)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Function ShouldSerializetbl_amanat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Function ShouldSerializetbl_book() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Function ShouldSerializetbl_member() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Function ShouldSerializetbl_member1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Function ShouldSerializetbl_member2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Function ShouldSerializetbl_book1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Function ShouldSerializetbl_book2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Function ShouldSerializetbl_member3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Function ShouldSerializetbl_member4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Function ShouldSerializetbl_book3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Function ShouldSerializetbl_amanat1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Function ShouldSerializetbl_member5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Function ShouldSerializetbl_book4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As libraryDataSet = New libraryDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_amanatDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnam_ID As Global.System.Data.DataColumn
        
        Private columnam_member_code As Global.System.Data.DataColumn
        
        Private columnam_book_isbn As Global.System.Data.DataColumn
        
        Private columnam_start As Global.System.Data.DataColumn
        
        Private columnam_end As Global.System.Data.DataColumn
        
        Private columnam_resid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_amanat"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property am_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnam_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property am_member_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnam_member_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property am_book_isbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnam_book_isbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property am_startColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnam_start
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property am_endColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnam_end
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tbl_amanatRowChanging As tbl_amanatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tbl_amanatRowChanged As tbl_amanatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tbl_amanatRowDeleting As tbl_amanatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tbl_amanatRowDeleted As tbl_amanatRowChangeEventHandler
        
    End Class
    
End Class
