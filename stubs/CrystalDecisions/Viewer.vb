' Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer (Crystal Reports' viewer), which
' cannot be had: it shows, as text, each row of the report's data source, one "field = value"
' line per field, so that a person can read the ticket.
Imports System.Text
Imports CrystalDecisions.CrystalReports.Engine

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly Page As New TextBox()
        Private _reportSource As Object

        Public Sub New()
            Page.Multiline = True
            Page.ReadOnly = True
            Page.ScrollBars = ScrollBars.Both
            Page.WordWrap = False
            Page.Font = New Font(FontFamily.GenericMonospace, 10)
            Page.Dock = DockStyle.Fill
            Controls.Add(Page)
        End Sub

        Public Property ActiveViewIndex As Integer

        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(value As Object)
                _reportSource = value
                Dim report = TryCast(value, ReportDocument)
                ' A value that is not a ReportDocument, such as the path of a report file, which
                ' the Crystal viewer loads, leaves the page empty here.
                Page.Text = If(report Is Nothing, "", Render(report.DataSource))
            End Set
        End Property

        Private Shared Function Render(data As Object) As String
            Dim text As New StringBuilder()
            If TypeOf data Is DataSet Then
                For Each table As DataTable In DirectCast(data, DataSet).Tables
                    If table.Rows.Count > 0 Then RenderTable(table, text)
                Next
            ElseIf TypeOf data Is DataTable Then
                RenderTable(DirectCast(data, DataTable), text)
            ElseIf TypeOf data Is IEnumerable Then
                For Each value In DirectCast(data, IEnumerable)
                    text.AppendLine(Convert.ToString(value))
                Next
            End If
            Return text.ToString()
        End Function

        Private Shared Sub RenderTable(table As DataTable, text As StringBuilder)
            text.AppendLine("[" & table.TableName & "]")
            For Each row As DataRow In table.Rows
                For Each column As DataColumn In table.Columns
                    text.AppendLine(column.ColumnName & " = " & Convert.ToString(row(column)))
                Next
                text.AppendLine()
            Next
        End Sub
    End Class

End Namespace
