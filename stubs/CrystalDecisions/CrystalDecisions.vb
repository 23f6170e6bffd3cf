' Stand-in for SAP's Crystal Reports engine (a renderer, not rebuilt here). It holds only the members that
' cstl.vb, its tests and its example call. A report reads its definition, a plain text file embedded in the
' assembly of the report's own type under the name its FullResourceName gives: one line a part, either
' "Section <name>" or "Parameter <name>", in report order. It renders and exports nothing.
Imports System.Collections.ObjectModel
Imports System.IO

Namespace CrystalReports.Engine

    ''' <summary>
    ''' ReportDocument has an empty body in this stub, unlike Crystal Reports, where it carries the
    ''' Load, export and printing members.
    ''' </summary>
    Public Class ReportDocument
        Inherits System.ComponentModel.Component
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Private loadedReport As ReportDefinition
        Private loadedData As DataDefinition

        Public Overridable Property ResourceName As String

        Public Overridable Property NewGenerator As Boolean

        Public Overridable Property FullResourceName As String

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Load()
                Return loadedReport
            End Get
        End Property

        Public ReadOnly Property DataDefinition As DataDefinition
            Get
                Load()
                Return loadedData
            End Get
        End Property

        ' Reads the embedded definition once, on first use.
        Private Sub Load()
            If loadedReport IsNot Nothing Then Return
            Dim name = FullResourceName
            Dim sections As New List(Of Section)
            Dim fields As New List(Of CrystalDecisions.Shared.IParameterField)
            Using stream = Me.GetType().Assembly.GetManifestResourceStream(name)
                If stream Is Nothing Then
                    Throw New FileNotFoundException("The report definition '" & name & "' is not embedded in " & Me.GetType().Assembly.GetName().Name & ".", name)
                End If
                Using reader As New StreamReader(stream)
                    Do
                        Dim line = reader.ReadLine()
                        If line Is Nothing Then Exit Do
                        Dim parts = line.Trim().Split({" "c}, 2, StringSplitOptions.RemoveEmptyEntries)
                        If parts.Length = 0 Then Continue Do
                        Select Case parts(0)
                            Case "Section" : sections.Add(New Section(parts(1)))
                            Case "Parameter" : fields.Add(New CrystalDecisions.Shared.ParameterField(parts(1)))
                            Case Else : Throw New InvalidDataException("Unknown line in report definition '" & name & "': " & line)
                        End Select
                    Loop
                End Using
            End Using
            loadedData = New DataDefinition(fields.AsReadOnly())
            loadedReport = New ReportDefinition(sections.AsReadOnly())
        End Sub
    End Class

    Public Class ReportDefinition
        Friend Sub New(ByVal sections As ReadOnlyCollection(Of Section))
            Me.Sections = sections
        End Sub

        ''' <summary>
        ''' Sections here is a plain read-only list of named sections, whereas Crystal Reports
        ''' exposes a Sections collection whose items also hold formatting and report objects.
        ''' </summary>
        Public ReadOnly Property Sections As ReadOnlyCollection(Of Section)
    End Class

    Public Class DataDefinition
        Friend Sub New(ByVal parameterFields As ReadOnlyCollection(Of CrystalDecisions.Shared.IParameterField))
            Me.ParameterFields = parameterFields
        End Sub

        Public ReadOnly Property ParameterFields As ReadOnlyCollection(Of CrystalDecisions.Shared.IParameterField)
    End Class

    Public Class Section
        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String
    End Class

End Namespace

Namespace [Shared]

    Public Interface IParameterField
        ReadOnly Property Name As String
    End Interface

    Friend Class ParameterField
        Implements IParameterField

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String Implements IParameterField.Name
    End Class

    ''' <summary>
    ''' ExportOptions is empty in this stub, unlike Crystal Reports, where it holds the export
    ''' format and destination settings.
    ''' </summary>
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace

Namespace ReportSource

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public NotInheritable Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class

End Namespace
