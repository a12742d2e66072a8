' Stand-in for the Crystal Reports runtime, which is not to be had here. It holds only the types and
' members that the program calls. A report keeps the data bound to it and to each of its subreports,
' and the viewer lists the report's title and those rows; no report layout is read or drawn.

Namespace Global.CrystalDecisions.Shared

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

    Public Class ConnectionInfo
        Public Property ServerName As String = ""
    End Class

    Public Class TableLogOnInfo
        Public Property ConnectionInfo As New ConnectionInfo
    End Class

    Public Interface IParameterField
    End Interface

    Public Class ParameterDiscreteValue
        Public Property Value As Object
    End Class

    Public Class ParameterField
        Implements IParameterField
        Public Property ParameterFieldName As String
        Public ReadOnly Property CurrentValues As New List(Of ParameterDiscreteValue)
    End Class

    Public Class ParameterFields
        Inherits List(Of ParameterField)
    End Class

End Namespace

Namespace Global.CrystalDecisions.ReportSource

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(30)
    End Class

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class Section
    End Class

    Public Class ReportDefinition
        ''' <summary>
        ''' Sections is always empty here because no report layout is loaded. In Crystal Reports it
        ''' holds the report's sections.
        ''' </summary>
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New CrystalDecisions.Shared.ParameterFields
    End Class

    Public Class SummaryInfo
        Public Property ReportTitle As String = ""
    End Class

    Public Class Table
        Public ReadOnly Property LogOnInfo As New CrystalDecisions.Shared.TableLogOnInfo

        ' The rows come from SetDataSource; no database is logged on to.
        Public Sub ApplyLogOnInfo(ByVal info As CrystalDecisions.Shared.TableLogOnInfo)
        End Sub
    End Class

    Public Class Database
        Private ReadOnly tableList As New Dictionary(Of String, Table)(StringComparer.OrdinalIgnoreCase)

        Public ReadOnly Property Tables(ByVal name As String) As Table
            Get
                If Not tableList.ContainsKey(name) Then tableList(name) = New Table
                Return tableList(name)
            End Get
        End Property
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component
        Private ReadOnly subreportList As New Dictionary(Of String, ReportDocument)(StringComparer.OrdinalIgnoreCase)

        Public ReadOnly Property Database As New Database
        Public ReadOnly Property SummaryInfo As New SummaryInfo
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property DataDefinition As New DataDefinition
        Public Overridable Property ResourceName As String = ""
        ' What SetDataSource was given: a DataTable, a DataSet or Nothing.
        Public Property DataSource As Object

        Public Sub SetDataSource(ByVal source As Object)
            DataSource = source
        End Sub

        ' Lets go of the bound data and the subreports.
        Public Sub Close()
            DataSource = Nothing
            subreportList.Clear()
        End Sub

        ' A subreport is made the first time its name is asked for, in the order the program binds them.
        Public ReadOnly Property Subreports(ByVal name As String) As ReportDocument
            Get
                If Not subreportList.ContainsKey(name) Then subreportList(name) = New ReportDocument With {.ResourceName = name}
                Return subreportList(name)
            End Get
        End Property

        Public ReadOnly Property SubreportNames As IEnumerable(Of String)
            Get
                Return subreportList.Keys
            End Get
        End Property
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly txtPages As New System.Windows.Forms.TextBox With {
            .Multiline = True, .ReadOnly = True, .ScrollBars = System.Windows.Forms.ScrollBars.Both,
            .WordWrap = False, .Dock = System.Windows.Forms.DockStyle.Fill,
            .Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 9.0!),
            .Name = "txtPages"}
        Private sourceReport As Object

        Public Sub New()
            Controls.Add(txtPages)
        End Sub

        ''' <summary>
        ''' ActiveViewIndex and the four properties below it are only stored. RenderReport reads
        ''' none of them, so drill-down, selection formulas and parameter values set here change
        ''' nothing in the listing. The Crystal Reports viewer applies selection formulas and
        ''' parameter values to the report it shows.
        ''' </summary>
        Public Property ActiveViewIndex As Integer
        Public Property EnableDrillDown As Boolean
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String
        Public Property ParameterFieldInfo As CrystalDecisions.Shared.ParameterFields

        Public Property ReportSource As Object
            Get
                Return sourceReport
            End Get
            Set(ByVal value As Object)
                sourceReport = value
                txtPages.Text = RenderReport(TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument))
            End Set
        End Property

        Private Shared Function RenderReport(ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument) As String
            If rpt Is Nothing Then Return ""
            Dim sb As New System.Text.StringBuilder
            sb.AppendLine(rpt.SummaryInfo.ReportTitle)
            sb.AppendLine()
            RenderSource(sb, rpt.DataSource)
            For Each sName As String In rpt.SubreportNames
                sb.AppendLine("[" & sName & "]")
                RenderSource(sb, rpt.Subreports(sName).DataSource)
            Next
            Return sb.ToString.Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf)
        End Function

        Private Shared Sub RenderSource(ByVal sb As System.Text.StringBuilder, ByVal source As Object)
            If TypeOf source Is DataSet Then
                For Each tbl As DataTable In CType(source, DataSet).Tables
                    RenderTable(sb, tbl)
                Next
            ElseIf TypeOf source Is DataTable Then
                RenderTable(sb, CType(source, DataTable))
            End If
            sb.AppendLine()
        End Sub

        Private Shared Sub RenderTable(ByVal sb As System.Text.StringBuilder, ByVal tbl As DataTable)
            For Each row As DataRow In tbl.Rows
                Dim cells As New List(Of String)
                For Each col As DataColumn In tbl.Columns
                    cells.Add(col.ColumnName & "=" & Convert.ToString(row(col)))
                Next
                sb.AppendLine(tbl.TableName & ": " & String.Join("; ", cells))
            Next
        End Sub
    End Class

End Namespace
