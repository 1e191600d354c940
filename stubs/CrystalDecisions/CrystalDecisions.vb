' Stand-in for the Crystal Reports engine and viewer (CrystalDecisions): only the members
' AmadeusPrices calls. Nothing is rendered and no connection is made; the viewer shows the
' report's file name and record selection formula as text.

Namespace [Shared]
    Public Class ConnectionInfo
        ''' <summary>Takes the report's logon; nothing connects to it.</summary>
        Public Sub SetConnection(ByVal Server As String, ByVal Database As String, ByVal User As String, ByVal Password As String)
        End Sub
    End Class

    Public Class DataSourceConnections
        Private ReadOnly Connection As New ConnectionInfo

        ''' <summary>The report's one data source, whatever the index.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Integer) As ConnectionInfo
            Get
                Return Connection
            End Get
        End Property
    End Class
End Namespace

Namespace ReportSource
    ''' <summary>What the viewer shows of a report.</summary>
    Public Interface IReportSource
        ReadOnly Property ShownText As String
    End Interface
End Namespace

Namespace CrystalReports.Engine
    Public Class DataDefinition
        Public RecordSelectionFormula As String = ""
    End Class

    Public Class ReportDocument
        Implements ReportSource.IReportSource

        Public Overridable Property FileName As String
        Public ReadOnly DataSourceConnections As New [Shared].DataSourceConnections
        Public ReadOnly DataDefinition As New DataDefinition
        Public ReadOnly Property IsLoaded As Boolean

        ''' <summary>The report file can't be rendered here: it is only marked loaded.</summary>
        Public Sub Load()
            _IsLoaded = True
        End Sub

        Public ReadOnly Property ShownText As String Implements ReportSource.IReportSource.ShownText
            Get
                Return FileName & vbCrLf & DataDefinition.RecordSelectionFormula
            End Get
        End Property
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class
End Namespace

Namespace Windows.Forms
    Public Class CrystalReportViewer
        Inherits UserControl

        Public ActiveViewIndex As Integer
        Public DisplayGroupTree As Boolean
        Public SelectionFormula As String
        Public ShowGroupTreeButton As Boolean
        Public ViewTimeSelectionFormula As String
        Private ReadOnly Shown As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill}
        Private Source As Object

        Public Sub New()
            Controls.Add(Shown)
        End Sub

        ''' <summary>Setting a report shows its file name and record selection formula, also as Text.</summary>
        Public Property ReportSource As Object
            Get
                Return Source
            End Get
            Set(ByVal value As Object)
                Source = value
                Shown.Text = CType(value, ReportSource.IReportSource).ShownText
                Text = Shown.Text
            End Set
        End Property
    End Class
End Namespace
