Partial Public Class libraryDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_memberDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnm_code As Global.System.Data.DataColumn
        
        Private columnm_fname As Global.System.Data.DataColumn
        
        Private columnm_lname As Global.System.Data.DataColumn
        
        Private columnm_sh As Global.System.Data.DataColumn
        
        Private columnm_father As Global.System.Data.DataColumn
        
        Private columnm_birthday As Global.System.Data.DataColumn
        
        Private columnm_gride As Global.System.Data.DataColumn
        
        Private columnm_ozviat As Global.System.Data.DataColumn
        
        Private columnm_zamen As Global.System.Data.DataColumn
        
        Private columnm_zamentell As Global.System.Data.DataColumn
        
        Private columnm_adress As Global.System.Data.DataColumn
        
        Private columnm_tell As Global.System.Data.DataColumn
        
        Private columnm_pic As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_member"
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
        Public ReadOnly Property m_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_lnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_lname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_shColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_sh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_fatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_father
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_birthdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_birthday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_grideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_gride
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_ozviatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_ozviat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_zamenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_zamen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_zamentellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_zamentell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_adressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_adress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_tellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_tell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_picColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_pic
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_memberRow
            Get
                Return CType(Me.Rows(index),tbl_memberRow)
            End Get
        End Property
        
        Public Event tbl_memberRowChanging As tbl_memberRowChangeEventHandler
        
        Public Event tbl_memberRowChanged As tbl_memberRowChangeEventHandler
        
        Public Event tbl_memberRowDeleting As tbl_memberRowChangeEventHandler
        
        Public Event tbl_memberRowDeleted As tbl_memberRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_memberRow(ByVal row As tbl_memberRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_memberRow(ByVal m_code As Integer, ByVal m_fname As String, ByVal m_lname As String, ByVal m_sh As Integer, ByVal m_father As String, ByVal m_birthday As Date, ByVal m_gride As String, ByVal m_ozviat As Date, ByVal m_zamen As String, ByVal m_zamentell As String, ByVal m_adress As String, ByVal m_tell As String, ByVal m_pic() As Byte) As tbl_memberRow
            Dim rowtbl_memberRow As tbl_memberRow = CType(Me.NewRow,tbl_memberRow)
            Dim columnValuesArray() As Object = New Object() {m_code, m_fname, m_lname, m_sh, m_father, m_birthday, m_gride, m_ozviat, m_zamen, m_zamentell, m_adress, m_tell, m_pic}
            rowtbl_memberRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_memberRow)
            Return rowtbl_memberRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBym_code(ByVal m_code As Integer) As tbl_memberRow
            Return CType(Me.Rows.Find(New Object() {m_code}),tbl_memberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_memberDataTable = CType(MyBase.Clone,tbl_memberDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_memberDataTable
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
        Public Function Newtbl_memberRow() As tbl_memberRow
            Return CType(Me.NewRow,tbl_memberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_memberRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_memberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_memberRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_memberRowChanged(Me, New tbl_memberRowChangeEvent(CType(e.Row,tbl_memberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_memberRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_memberRowChanging(Me, New tbl_memberRowChangeEvent(CType(e.Row,tbl_memberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_memberRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_memberRowDeleted(Me, New tbl_memberRowChangeEvent(CType(e.Row,tbl_memberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_memberRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_memberRowDeleting(Me, New tbl_memberRowChangeEvent(CType(e.Row,tbl_memberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_memberRow(ByVal row As tbl_memberRow)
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
            attribute2.FixedValue = "tbl_memberDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_member1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnm_code As Global.System.Data.DataColumn
        
        Private columnm_fname As Global.System.Data.DataColumn
        
        Private columnm_lname As Global.System.Data.DataColumn
        
        Private columnm_sh As Global.System.Data.DataColumn
        
        Private columnm_father As Global.System.Data.DataColumn
        
        Private columnm_birthday As Global.System.Data.DataColumn
        
        Private columnm_gride As Global.System.Data.DataColumn
        
        Private columnm_ozviat As Global.System.Data.DataColumn
        
        Private columnm_zamen As Global.System.Data.DataColumn
        
        Private columnm_zamentell As Global.System.Data.DataColumn
        
        Private columnm_adress As Global.System.Data.DataColumn
        
        Private columnm_tell As Global.System.Data.DataColumn
        
        Private columnm_pic As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_member1"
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
        Public ReadOnly Property m_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_lnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_lname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_shColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_sh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_fatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_father
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_birthdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_birthday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_grideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_gride
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_ozviatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_ozviat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_zamenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_zamen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_zamentellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_zamentell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_adressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_adress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_tellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_tell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property m_picColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_pic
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_member1Row
            Get
                Return CType(Me.Rows(index),tbl_member1Row)
            End Get
        End Property
        
        Public Event tbl_member1RowChanging As tbl_member1RowChangeEventHandler
        
        Public Event tbl_member1RowChanged As tbl_member1RowChangeEventHandler
        
        Public Event tbl_member1RowDeleting As tbl_member1RowChangeEventHandler
        
        Public Event tbl_member1RowDeleted As tbl_member1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_member1Row(ByVal row As tbl_member1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_member1Row(ByVal m_code As Integer, ByVal m_fname As String, ByVal m_lname As String, ByVal m_sh As Integer, ByVal m_father As String, ByVal m_birthday As Date, ByVal m_gride As String, ByVal m_ozviat As Date, ByVal m_zamen As String, ByVal m_zamentell As String, ByVal m_adress As String, ByVal m_tell As String, ByVal m_pic() As Byte) As tbl_member1Row
            Dim rowtbl_member1Row As tbl_member1Row = CType(Me.NewRow,tbl_member1Row)
            Dim columnValuesArray() As Object = New Object() {m_code, m_fname, m_lname, m_sh, m_father, m_birthday, m_gride, m_ozviat, m_zamen, m_zamentell, m_adress, m_tell, m_pic}
            rowtbl_member1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_member1Row)
            Return rowtbl_member1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBym_code(ByVal m_code As Integer) As tbl_member1Row
            Return CType(Me.Rows.Find(New Object() {m_code}),tbl_member1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_member1DataTable = CType(MyBase.Clone,tbl_member1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_member1DataTable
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
        
    End Class
    
End Class
