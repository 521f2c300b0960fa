' Stand-in for Microsoft.Office.Interop.Excel (Excel automation), which cannot be had: the three
' types the project declares fields of and never calls, empty.
Namespace Global.Microsoft.Office.Interop.Excel

    Public Interface Application
    End Interface

    Public Interface Workbook
    End Interface

    Public Interface Worksheet
    End Interface

End Namespace
