' Stand-in for DevExpress.Spreadsheet (DevExpress cannot be had).
Namespace DevExpress.Spreadsheet
    Public Class Workbook
    End Class
    Public Class Worksheet
    End Class
    Public Class Cell
    End Class
End Namespace
