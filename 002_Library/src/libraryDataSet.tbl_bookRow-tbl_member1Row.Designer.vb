Option Strict Off
Option Explicit On

Partial Public Class libraryDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class tbl_bookRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property b_group() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_book.b_groupColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b_group' in table 'tbl_book' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_book.b_groupColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property b_print() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_book.b_printColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b_print' in table 'tbl_book' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_book.b_printColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property b_moalef() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_book.b_moalefColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b_moalef' in table 'tbl_book' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_book.b_moalefColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property b_page() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_book.b_pageColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b_page' in table 'tbl_book' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_book.b_pageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property b_total() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_book.b_totalColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b_total' in table 'tbl_book' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_book.b_totalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isb_titleNull() As Boolean
            Return Me.IsNull(Me.tabletbl_book.b_titleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setb_titleNull()
            Me(Me.tabletbl_book.b_titleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isb_groupNull() As Boolean
            Return Me.IsNull(Me.tabletbl_book.b_groupColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setb_groupNull()
            Me(Me.tabletbl_book.b_groupColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isb_printNull() As Boolean
            Return Me.IsNull(Me.tabletbl_book.b_printColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setb_printNull()
            Me(Me.tabletbl_book.b_printColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isb_moalefNull() As Boolean
            Return Me.IsNull(Me.tabletbl_book.b_moalefColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setb_moalefNull()
            Me(Me.tabletbl_book.b_moalefColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isb_pageNull() As Boolean
            Return Me.IsNull(Me.tabletbl_book.b_pageColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setb_pageNull()
            Me(Me.tabletbl_book.b_pageColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isb_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_book.b_totalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setb_totalNull()
            Me(Me.tabletbl_book.b_totalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Gettbl_amanatRows() As tbl_amanatRow()
            If (Me.Table.ChildRelations("tbl_booktbl_amanat") Is Nothing) Then
                Return New tbl_amanatRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tbl_booktbl_amanat")), tbl_amanatRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tbl_memberRow
        Inherits Global.System.Data.DataRow

        Private tabletbl_member As tbl_memberDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_member = CType(Me.Table, tbl_memberDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_code() As Integer
            Get
                Return CType(Me(Me.tabletbl_member.m_codeColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_member.m_codeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_fname() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member.m_fnameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_fname' in table 'tbl_member' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member.m_fnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_lname() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member.m_lnameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_lname' in table 'tbl_member' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member.m_lnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_sh() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_member.m_shColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_sh' in table 'tbl_member' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_member.m_shColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_father() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member.m_fatherColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_father' in table 'tbl_member' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member.m_fatherColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_birthday() As Date
            Get
                Try
                    Return CType(Me(Me.tabletbl_member.m_birthdayColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_birthday' in table 'tbl_member' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tabletbl_member.m_birthdayColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_gride() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member.m_grideColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_gride' in table 'tbl_member' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member.m_grideColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_ozviat() As Date
            Get
                Try
                    Return CType(Me(Me.tabletbl_member.m_ozviatColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_ozviat' in table 'tbl_member' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tabletbl_member.m_ozviatColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_zamen() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member.m_zamenColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_zamen' in table 'tbl_member' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member.m_zamenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_zamentell() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member.m_zamentellColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_zamentell' in table 'tbl_member' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member.m_zamentellColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_adress() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member.m_adressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_adress' in table 'tbl_member' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member.m_adressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_tell() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member.m_tellColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_tell' in table 'tbl_member' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member.m_tellColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_pic() As Byte()
            Get
                Try
                    Return CType(Me(Me.tabletbl_member.m_picColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_pic' in table 'tbl_member' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tabletbl_member.m_picColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_fnameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_member.m_fnameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_fnameNull()
            Me(Me.tabletbl_member.m_fnameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_lnameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_member.m_lnameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_lnameNull()
            Me(Me.tabletbl_member.m_lnameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_shNull() As Boolean
            Return Me.IsNull(Me.tabletbl_member.m_shColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_shNull()
            Me(Me.tabletbl_member.m_shColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_fatherNull() As Boolean
            Return Me.IsNull(Me.tabletbl_member.m_fatherColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_fatherNull()
            Me(Me.tabletbl_member.m_fatherColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_birthdayNull() As Boolean
            Return Me.IsNull(Me.tabletbl_member.m_birthdayColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_birthdayNull()
            Me(Me.tabletbl_member.m_birthdayColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_grideNull() As Boolean
            Return Me.IsNull(Me.tabletbl_member.m_grideColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_grideNull()
            Me(Me.tabletbl_member.m_grideColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_ozviatNull() As Boolean
            Return Me.IsNull(Me.tabletbl_member.m_ozviatColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_ozviatNull()
            Me(Me.tabletbl_member.m_ozviatColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_zamenNull() As Boolean
            Return Me.IsNull(Me.tabletbl_member.m_zamenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_zamenNull()
            Me(Me.tabletbl_member.m_zamenColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_zamentellNull() As Boolean
            Return Me.IsNull(Me.tabletbl_member.m_zamentellColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_zamentellNull()
            Me(Me.tabletbl_member.m_zamentellColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_adressNull() As Boolean
            Return Me.IsNull(Me.tabletbl_member.m_adressColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_adressNull()
            Me(Me.tabletbl_member.m_adressColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_tellNull() As Boolean
            Return Me.IsNull(Me.tabletbl_member.m_tellColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_tellNull()
            Me(Me.tabletbl_member.m_tellColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_picNull() As Boolean
            Return Me.IsNull(Me.tabletbl_member.m_picColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_picNull()
            Me(Me.tabletbl_member.m_picColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Gettbl_amanatRows() As tbl_amanatRow()
            If (Me.Table.ChildRelations("tbl_membertbl_amanat") Is Nothing) Then
                Return New tbl_amanatRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tbl_membertbl_amanat")), tbl_amanatRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class tbl_member1Row
        Inherits Global.System.Data.DataRow

        Private tabletbl_member1 As tbl_member1DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_member1 = CType(Me.Table, tbl_member1DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_code() As Integer
            Get
                Return CType(Me(Me.tabletbl_member1.m_codeColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_member1.m_codeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_fname() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member1.m_fnameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_fname' in table 'tbl_member1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member1.m_fnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_lname() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member1.m_lnameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_lname' in table 'tbl_member1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member1.m_lnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_sh() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_member1.m_shColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_sh' in table 'tbl_member1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_member1.m_shColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_father() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member1.m_fatherColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_father' in table 'tbl_member1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member1.m_fatherColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_birthday() As Date
            Get
                Try
                    Return CType(Me(Me.tabletbl_member1.m_birthdayColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_birthday' in table 'tbl_member1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tabletbl_member1.m_birthdayColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_gride() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member1.m_grideColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_gride' in table 'tbl_member1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member1.m_grideColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_ozviat() As Date
            Get
                Try
                    Return CType(Me(Me.tabletbl_member1.m_ozviatColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_ozviat' in table 'tbl_member1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tabletbl_member1.m_ozviatColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_zamen() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member1.m_zamenColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_zamen' in table 'tbl_member1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member1.m_zamenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_zamentell() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member1.m_zamentellColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_zamentell' in table 'tbl_member1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member1.m_zamentellColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_adress() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member1.m_adressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_adress' in table 'tbl_member1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member1.m_adressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_tell() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_member1.m_tellColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_tell' in table 'tbl_member1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_member1.m_tellColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_pic() As Byte()
            Get
                Try
                    Return CType(Me(Me.tabletbl_member1.m_picColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_pic' in table 'tbl_member1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tabletbl_member1.m_picColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_fnameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_member1.m_fnameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_fnameNull()
            Me(Me.tabletbl_member1.m_fnameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
