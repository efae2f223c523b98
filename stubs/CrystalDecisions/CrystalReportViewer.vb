' Stand-in for the Crystal Reports runtime for BimeVB: lays out no .rpt file;
' the viewer shows the report's data rows in a grid.

Imports System.ComponentModel
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    ''' <summary>
    ''' Shows the rows of its report's data source (the DataTable, or the first table of a DataSet)
    ''' in a read-only grid, and refreshes when the report gets a new data source.
    ''' </summary>
    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly _grid As New DataGridView()
        Private _report As ReportDocument

        Public Sub New()
            _grid.Dock = DockStyle.Fill
            _grid.ReadOnly = True
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            Controls.Add(_grid)
        End Sub

        ''' <summary>The grid that shows the report's rows.</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property Grid As DataGridView
            Get
                Return _grid
            End Get
        End Property

        Public Property ActiveViewIndex As Integer

        ''' <summary>The report to show: a ReportDocument, or Nothing for an empty grid.</summary>
        Public Property ReportSource As Object
            Get
                Return _report
            End Get
            Set(value As Object)
                If _report IsNot Nothing Then RemoveHandler _report.DataSourceChanged, AddressOf OnReportDataChanged
                _report = DirectCast(value, ReportDocument)
                If _report IsNot Nothing Then AddHandler _report.DataSourceChanged, AddressOf OnReportDataChanged
                ShowRows()
            End Set
        End Property

        Private Sub OnReportDataChanged(sender As Object, e As EventArgs)
            ShowRows()
        End Sub

        Private Sub ShowRows()
            _grid.DataSource = If(_report Is Nothing, Nothing, _report.ShownTable())
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _report IsNot Nothing Then
                RemoveHandler _report.DataSourceChanged, AddressOf OnReportDataChanged
                _report = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
