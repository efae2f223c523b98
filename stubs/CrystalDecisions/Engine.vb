' Stand-in for the Crystal Reports runtime for BimeVB: lays out no .rpt file;
' the viewer shows the report's data rows in a grid.

Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Data

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>A report: holds its data source and a fixed set of five sections.</summary>
    Public Class ReportDocument
        Inherits Component

        Private ReadOnly _definition As New ReportDefinition()
        Private _dataSource As Object

        ''' <summary>Raised after SetDataSource, so a viewer showing this report can refresh.</summary>
        Public Event DataSourceChanged As EventHandler

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _definition
            End Get
        End Property

        ''' <summary>Sets the report's data: a DataSet (its first table is shown) or a DataTable.</summary>
        Public Sub SetDataSource(dataSet As Object)
            _dataSource = dataSet
            RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The table to show: the DataTable itself, or the first table of the DataSet.</summary>
        Friend Function ShownTable() As DataTable
            Dim table = TryCast(_dataSource, DataTable)
            If table IsNot Nothing Then Return table
            Dim ds = TryCast(_dataSource, DataSet)
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then Return ds.Tables(0)
            Return Nothing
        End Function
    End Class

    ''' <summary>Base of the generated typed reports, which name their embedded .rpt resource.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
    End Class

    ''' <summary>The layout of a report; here only its sections.</summary>
    Public Class ReportDefinition
        Private ReadOnly _sections As New Sections()

        Public ReadOnly Property Sections As Sections
            Get
                Return _sections
            End Get
        End Property
    End Class

    ''' <summary>The five sections of a report, indexed from 0.</summary>
    Public Class Sections
        Inherits ReadOnlyCollection(Of Section)

        Friend Sub New()
            MyBase.New(New List(Of Section) From {New Section(), New Section(), New Section(), New Section(), New Section()})
        End Sub
    End Class

    ''' <summary>One section of a report.</summary>
    Public Class Section
    End Class

End Namespace
