Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System.IO
''' <summary>
''' ApriWorkbook loads into the shared xWorkBook. The other members here work on wrkbk and wrksht.
''' </summary>
Public Class DevExpressExcelExport

    Public wrkbk As Workbook = New Workbook()
    Public wrksht As Worksheet
    Private cell As Cell
    Private vFoglio As Short = 0
    Private vOffSet As Short = 0


    ''' <summary>
    ''' Returns one or two letters, built by splitting the 1-based column number into a prefix
    ''' letter and a 1–26 remainder letter; for example, 53 gives prefix 2 ("B") and remainder 1
    ''' ("A"), so "BA".
    ''' </summary>
    Public Function ConvertToLetter(ByVal iCol As Integer) As String

        Dim iAlpha As Integer
        Dim iRemainder As Integer
        Dim xVal As String = ""

        ' For 28: Int(27/26)=1, 28-26=2, giving "AB". For 26: 0 and 26, giving "Z". For 27: 1 and
        ' 1, giving "AA".
        iAlpha = Int((iCol - 1) / 26)
        iRemainder = iCol - (iAlpha * 26)

        If iAlpha > 0 Then
            xVal = Chr(iAlpha + 64)
        End If
        If iRemainder > 0 Then
            xVal = xVal & Chr(iRemainder + 64)
        End If

        ConvertToLetter = xVal

    End Function
    ''' <summary>
    ''' xWorkBook is replaced before loading, so a failed load leaves an empty new workbook in
    ''' xWorkBook. On failure two message boxes appear and False is returned.
    ''' </summary>
    Public Function ApriWorkbook(ByVal vdata As String) As Boolean
        Dim rr As Boolean = False

        ' The cell offset on xcl is reset before each load.
        xcl.OffSet = 0

        xWorkBook = New Workbook()
        ' The calculation engine is set before the file is loaded.
        xWorkBook.Options.CalculationEngineType = CalculationEngineType.ChainBased
        Try
            xWorkBook.LoadDocument(vdata, DocumentFormat.Xlsx)
            xWorkSheet = xWorkBook.Worksheets(0)
            rr = True
        Catch
            MsgBox("Errore nell'apertura del file", vbCritical, xApplicationName)
            MsgBox(ErrorToString)
            rr = False
        End Try

        Return rr

    End Function
    ''' <summary>
    ''' Looks the sheet up by name; if the lookup throws, wrksht keeps its previous sheet and False
    ''' is returned.
    ''' </summary>
    Public Function VaiAFoglio(ByVal vdata As String) As Boolean

        Dim rr As Boolean = False
        Try
            wrksht = wrkbk.Worksheets(vdata)
            vFoglio = wrksht.Index
            rr = True
        Catch ex As Exception
            rr = False
        End Try
        VaiAFoglio = rr

    End Function
    ''' <summary>
    ''' Saves wrkbk, not the shared xWorkBook loaded by ApriWorkbook.
    ''' </summary>
    Public Sub SalvaWorkbook(ByVal vdata As String)

        ' Always writes xlsx, whatever the file extension.
        wrkbk.SaveDocument(vdata, DocumentFormat.Xlsx)

    End Sub
    Public Property OffSet As Short
        Get
            OffSet = vOffSet
        End Get
        Set(value As Short)
            vOffSet = value
        End Set
    End Property

    ''' <summary>
    ''' Counts the leading letters of an address such as "AB12" (n = 2), shifts that column by this
    ''' instance's vOffSet and keeps the row part ("12"). The first character is taken as a letter
    ''' without being checked.
    ''' </summary>
    Public Function OffCell(ByVal vCell As String) As String

        Dim n As Integer = 1
        Do While n < Len(vCell) AndAlso Char.IsLetter(vCell(n))
            n += 1
        Loop
        OffCell = ConvertToLetter(xcl.ConvertToNumber(Left(vCell, n)) + vOffSet) & Mid(vCell, n + 1)

    End Function


    ''' <summary>
    ''' The setter changes only wrksht, so the getter still returns the index recorded by the last
    ''' VaiAFoglio call.
    ''' </summary>
    Public Property Foglio As Short
        Get
            Foglio = vFoglio
        End Get
        Set(Value As Short)
            wrksht = wrkbk.Worksheets(Value)
        End Set
    End Property

    ''' <summary>
    ''' wrksht is Nothing until VaiAFoglio succeeds or Foglio is set, so every read and write call
    ''' here needs one of them first.
    ''' </summary>
    Public Function LeggiNumero(ByVal vdata As String) As Double

        cell = wrksht.Cells(vdata)

        LeggiNumero = cell.Value.NumericValue

    End Function

    Public Function LeggiTesto(ByVal vdata As String) As String

        cell = wrksht.Cells(vdata)
        LeggiTesto = cell.Value.TextValue

    End Function

    ''' <summary>
    ''' Returns True on every call that does not throw.
    ''' </summary>
    Public Function ScriviNumero(ByVal vdata As String, ByVal vvalue As Double) As Boolean

        cell = wrksht.Cells(vdata)
        cell.Value = vvalue
        ScriviNumero = True

    End Function

    Public Function ScriviTesto(ByVal vdata As String, ByVal vvalue As String) As Boolean

        cell = wrksht.Cells(vdata)

        cell.Value = vvalue
        ' Every call writes the cell text to the debug output.
        System.Diagnostics.Debug.WriteLine(cell.Value.TextValue)
        ScriviTesto = True

    End Function

End Class
