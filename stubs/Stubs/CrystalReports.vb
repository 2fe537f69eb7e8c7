' Stand-in for Crystal Reports (a report renderer, not rebuilt here): a report keeps the DataSet
' handed to it, and the viewer shows the rows of its data table in a read-only grid, so a printed
' bill, ledger or load chart can be seen and checked.
Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Implements IDisposable
        Private _Data As DataSet

        Public Overridable Property ResourceName As String = ""

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            _Data = dataSet
        End Sub

        ''' <summary>The table the report prints: the first one of its data source.</summary>
        Public ReadOnly Property Table As DataTable
            Get
                If _Data Is Nothing OrElse _Data.Tables.Count = 0 Then Return Nothing
                Return _Data.Tables(0)
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            _Data = Nothing
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits UserControl
        Private ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersVisible = False}
        Private _Source As Object

        Public Sub New()
            Controls.Add(Grid)
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean = True
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""

        Public Property ReportSource As Object
            Get
                Return _Source
            End Get
            Set(ByVal value As Object)
                _Source = value
                Dim Report = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                Grid.DataSource = If(Report Is Nothing, Nothing, Report.Table)
            End Set
        End Property

        ''' <summary>The rows on show, as the report prints them.</summary>
        Public ReadOnly Property Rows As DataGridViewRowCollection
            Get
                Return Grid.Rows
            End Get
        End Property

        Public Sub Zoom(ByVal zoomLevel As Integer)
        End Sub
    End Class
End Namespace
