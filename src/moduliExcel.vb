''' <summary>
''' Opens and saves the shared xWorkBook through DevExpressExcelExport, which already loads into it.
''' </summary>
Module moduliExcel

    Private ReadOnly cExport As New DevExpressExcelExport

    Public Function ApriWorkbook(ByVal vdata As String) As Boolean
        Return cExport.ApriWorkbook(vdata)
    End Function

    Public Sub SalvaWorkbook(ByVal vdata As String)
        cExport.wrkbk = xWorkBook
        cExport.SalvaWorkbook(vdata)
    End Sub

End Module
