Partial Public Class libraryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_member4DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event tbl_member4RowDeleted As tbl_member4RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_member4Row(ByVal row As tbl_member4Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_member4Row( _
                    ByVal m_code As Integer,  _
                    ByVal m_fname As String,  _
                    ByVal m_lname As String,  _
                    ByVal m_sh As Integer,  _
                    ByVal m_father As String,  _
                    ByVal m_birthday As Date,  _
                    ByVal m_gride As String,  _
                    ByVal m_ozviat As Date,  _
                    ByVal m_zamen As String,  _
                    ByVal m_zamentell As String,  _
                    ByVal m_adress As String,  _
                    ByVal m_tell As String,  _
                    ByVal m_pic() As Byte) As tbl_member4Row
            Dim rowtbl_member4Row As tbl_member4Row = CType(Me.NewRow,tbl_member4Row)
            Dim columnValuesArray() As Object = New Object() {m_code, m_fname, m_lname, m_sh, m_father, m_birthday, m_gride, m_ozviat, m_zamen, m_zamentell, m_adress, m_tell, m_pic}
            rowtbl_member4Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_member4Row)
            Return rowtbl_member4Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBym_code(ByVal m_code As Integer) As tbl_member4Row
            Return CType(Me.Rows.Find(New Object() {m_code}),tbl_member4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_member4DataTable = CType(MyBase.Clone,tbl_member4DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_member4DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnm_code = MyBase.Columns("m_code")
            Me.columnm_fname = MyBase.Columns("m_fname")
            Me.columnm_lname = MyBase.Columns("m_lname")
            Me.columnm_sh = MyBase.Columns("m_sh")
            Me.columnm_father = MyBase.Columns("m_father")
            Me.columnm_birthday = MyBase.Columns("m_birthday")
            Me.columnm_gride = MyBase.Columns("m_gride")
            Me.columnm_ozviat = MyBase.Columns("m_ozviat")
            Me.columnm_zamen = MyBase.Columns("m_zamen")
            Me.columnm_zamentell = MyBase.Columns("m_zamentell")
            Me.columnm_adress = MyBase.Columns("m_adress")
            Me.columnm_tell = MyBase.Columns("m_tell")
            Me.columnm_pic = MyBase.Columns("m_pic")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnm_code = New Global.System.Data.DataColumn("m_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_code)
            Me.columnm_fname = New Global.System.Data.DataColumn("m_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_fname)
            Me.columnm_lname = New Global.System.Data.DataColumn("m_lname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_lname)
            Me.columnm_sh = New Global.System.Data.DataColumn("m_sh", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_sh)
            Me.columnm_father = New Global.System.Data.DataColumn("m_father", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_father)
            Me.columnm_birthday = New Global.System.Data.DataColumn("m_birthday", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_birthday)
            Me.columnm_gride = New Global.System.Data.DataColumn("m_gride", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_gride)
            Me.columnm_ozviat = New Global.System.Data.DataColumn("m_ozviat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_ozviat)
            Me.columnm_zamen = New Global.System.Data.DataColumn("m_zamen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_zamen)
            Me.columnm_zamentell = New Global.System.Data.DataColumn("m_zamentell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_zamentell)
            Me.columnm_adress = New Global.System.Data.DataColumn("m_adress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_adress)
            Me.columnm_tell = New Global.System.Data.DataColumn("m_tell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_tell)
            Me.columnm_pic = New Global.System.Data.DataColumn("m_pic", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_pic)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnm_code}, true))
            Me.columnm_code.AllowDBNull = false
            Me.columnm_code.Unique = true
            Me.columnm_fname.MaxLength = 50
            Me.columnm_lname.MaxLength = 50
            Me.columnm_father.MaxLength = 50
            Me.columnm_gride.MaxLength = 50
            Me.columnm_zamen.MaxLength = 50
            Me.columnm_zamentell.MaxLength = 50
            Me.columnm_adress.MaxLength = 50
            Me.columnm_tell.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_member4Row() As tbl_member4Row
            Return CType(Me.NewRow,tbl_member4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_member4Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_member4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_member4RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_member4RowChanged(Me, New tbl_member4RowChangeEvent(CType(e.Row,tbl_member4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_member4RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_member4RowChanging(Me, New tbl_member4RowChangeEvent(CType(e.Row,tbl_member4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_member4RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_member4RowDeleted(Me, New tbl_member4RowChangeEvent(CType(e.Row,tbl_member4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_member4RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_member4RowDeleting(Me, New tbl_member4RowChangeEvent(CType(e.Row,tbl_member4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_member4Row(ByVal row As tbl_member4Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As libraryDataSet = New libraryDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_member4DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_book3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnb_isbn As Global.System.Data.DataColumn
        
        Private columnb_title As Global.System.Data.DataColumn
        
        Private columnb_group As Global.System.Data.DataColumn
        
        Private columnb_print As Global.System.Data.DataColumn
        
        Private columnb_moalef As Global.System.Data.DataColumn
        
        Private columnb_page As Global.System.Data.DataColumn
        
        Private columnb_total As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_book3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property b_isbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb_isbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property b_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property b_groupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb_group
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property b_printColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb_print
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property b_moalefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb_moalef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property b_pageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb_page
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property b_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_book3Row
            Get
                Return CType(Me.Rows(index),tbl_book3Row)
            End Get
        End Property
        
        Public Event tbl_book3RowChanging As tbl_book3RowChangeEventHandler
        
        Public Event tbl_book3RowChanged As tbl_book3RowChangeEventHandler
        
        Public Event tbl_book3RowDeleting As tbl_book3RowChangeEventHandler
        
        Public Event tbl_book3RowDeleted As tbl_book3RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_book3Row(ByVal row As tbl_book3Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_book3Row( _
                    ByVal b_isbn As String,  _
                    ByVal b_title As String,  _
                    ByVal b_group As String,  _
                    ByVal b_print As String,  _
                    ByVal b_moalef As String,  _
                    ByVal b_page As Integer,  _
                    ByVal b_total As Integer) As tbl_book3Row
            Dim rowtbl_book3Row As tbl_book3Row = CType(Me.NewRow,tbl_book3Row)
            Dim columnValuesArray() As Object = New Object() {b_isbn, b_title, b_group, b_print, b_moalef, b_page, b_total}
            rowtbl_book3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_book3Row)
            Return rowtbl_book3Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByb_isbn(ByVal b_isbn As String) As tbl_book3Row
            Return CType(Me.Rows.Find(New Object() {b_isbn}),tbl_book3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_book3DataTable = CType(MyBase.Clone,tbl_book3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_book3DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnb_isbn = MyBase.Columns("b_isbn")
            Me.columnb_title = MyBase.Columns("b_title")
            Me.columnb_group = MyBase.Columns("b_group")
            Me.columnb_print = MyBase.Columns("b_print")
            Me.columnb_moalef = MyBase.Columns("b_moalef")
            Me.columnb_page = MyBase.Columns("b_page")
            Me.columnb_total = MyBase.Columns("b_total")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnb_isbn = New Global.System.Data.DataColumn("b_isbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_isbn)
            Me.columnb_title = New Global.System.Data.DataColumn("b_title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_title)
            Me.columnb_group = New Global.System.Data.DataColumn("b_group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_group)
            Me.columnb_print = New Global.System.Data.DataColumn("b_print", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_print)
            Me.columnb_moalef = New Global.System.Data.DataColumn("b_moalef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_moalef)
            Me.columnb_page = New Global.System.Data.DataColumn("b_page", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_page)
            Me.columnb_total = New Global.System.Data.DataColumn("b_total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_total)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnb_isbn}, true))
            Me.columnb_isbn.AllowDBNull = false
            Me.columnb_isbn.Unique = true
            Me.columnb_isbn.MaxLength = 50
            Me.columnb_title.MaxLength = 50
            Me.columnb_group.MaxLength = 50
            Me.columnb_print.MaxLength = 50
            Me.columnb_moalef.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_book3Row() As tbl_book3Row
            Return CType(Me.NewRow,tbl_book3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_book3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_book3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_book3RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_book3RowChanged(Me, New tbl_book3RowChangeEvent(CType(e.Row,tbl_book3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_book3RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_book3RowChanging(Me, New tbl_book3RowChangeEvent(CType(e.Row,tbl_book3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_book3RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_book3RowDeleted(Me, New tbl_book3RowChangeEvent(CType(e.Row,tbl_book3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_book3RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_book3RowDeleting(Me, New tbl_book3RowChangeEvent(CType(e.Row,tbl_book3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_book3Row(ByVal row As tbl_book3Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As libraryDataSet = New libraryDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_book3DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_amanat1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnam_ID As Global.System.Data.DataColumn
        
        Private columnam_member_code As Global.System.Data.DataColumn
        
        Private columnam_book_isbn As Global.System.Data.DataColumn
        
        Private columnam_start As Global.System.Data.DataColumn
        
        Private columnam_end As Global.System.Data.DataColumn
        
        Private columnam_resid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_amanat1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
