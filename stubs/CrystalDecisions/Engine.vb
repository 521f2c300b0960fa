' Stand-in for CrystalDecisions.CrystalReports.Engine (Crystal Reports), which cannot be had: a
' report does no layout of its own; it keeps the data source it is given, which the
' CrystalReportViewer stand-in shows.
Imports System.ComponentModel

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        ''' <summary>The DataSet, DataTable or other data last given to SetDataSource.</summary>
        Friend ReadOnly Property DataSource As Object

        Public Sub SetDataSource(dataSet As DataSet)
            _DataSource = dataSet
        End Sub

        Public Sub SetDataSource(dataTable As DataTable)
            _DataSource = dataTable
        End Sub

        Public Sub SetDataSource(enumerable As Object)
            _DataSource = enumerable
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

End Namespace
