' Wraps a DevExpress Spreadsheet workbook so callers can read and write single cells by A1-style
' address on a current worksheet. The navigation methods select the current sheet and record its
' index. Every cell read or write then targets that sheet, so a sheet must be selected before any
' cell access. Column letters convert to numbers and back, which lets OffCell shift an address
' sideways by the OffSet property. The percent helpers scale by 100 between the caller's value and
' the stored fraction.
Imports Microsoft.VisualBasic
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils


Public Class DevExpressExcel


    ''' <summary>
    ''' Scratch reference shared by the cell methods; each call overwrites it with the cell it
    ''' addresses.
    ''' </summary>
    Private cell As Cell
    ''' <summary>
    ''' Index of the current sheet, updated only by VaiAFoglio and VaiANumeroFoglio.
    ''' </summary>
    Private vFoglio As Short = 0
    ''' <summary>
    ''' Column shift applied by OffCell; a negative value moves the address left.
    ''' </summary>
    Private vOffSet As Short = 0

    Public Function OffCell(ByVal vCell As String) As String

        ' Shifts the column by OffSet: "B7" with OffSet 2 gives "D7", and "Z3" with
        ' OffSet 1 gives "AA3".
        Dim n As Integer = 1
        ' vCell(n) indexes from zero, so it tests the character after the first n, and the loop
        ' counts the leading letters, assuming the first character is one. "AB12" stops at n = 2
        ' and splits into "AB" and "12".
        Do While n < Len(vCell) AndAlso Char.IsLetter(vCell(n))
            n += 1
        Loop
        OffCell = ConvertToLetter(ConvertToNumber(Left(vCell, n)) + vOffSet) & Mid(vCell, n + 1)

    End Function
    Public Property OffSet As Short
        Get
            OffSet = vOffSet
        End Get
        Set(value As Short)
            vOffSet = value
        End Set
    End Property
    Public Function ConvertToLetter(ByVal iCol As Integer) As String
        ' Columns is zero-based, so 1 maps to the first column; headings always come from the
        ' first worksheet, whatever the current sheet is.
        Return xWorkBook.Worksheets(0).Columns(iCol - 1).Heading
    End Function

    Function ConvertToNumber(ByVal icol As String) As Integer

        Dim x As Integer = 0

        For i As Integer = 1 To Len(icol)

            ' Bijective base 26, case-insensitive: "ab" gives 1, then 1*26 + 2 = 28.
            x = x * 26 + (Asc(UCase(Mid$(icol, i, 1))) - Asc("A") + 1)

        Next i

        ConvertToNumber = x

    End Function
    Public Function Elimina(ByVal vNome As String) As Boolean

        ' A missing name or any other failure during removal returns False instead of throwing.
        Try
            xWorkBook.Worksheets.Remove(xWorkBook.Worksheets(vNome))
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    Public Function SheetName() As String

        SheetName = xWorkSheet.Name

    End Function
    Public Function Aggiungi(ByVal vName As String) As Short

        xWorkBook.Worksheets.Add(vName)
        ' Always returns 1; a failing Add throws to the caller.
        Aggiungi = 1

    End Function
    Public Function VaiAFoglio(ByVal vdata As String) As Boolean

        Dim rr As Boolean
        Try
            ' On failure the lookup throws before the assignment, so the current sheet and the
            ' recorded index stay as they were.
            xWorkSheet = xWorkBook.Worksheets(vdata)
            vFoglio = xWorkSheet.Index
            rr = True
        Catch ex As Exception
            rr = False
        End Try

        VaiAFoglio = rr

    End Function
    Public Function VaiANumeroFoglio(ByVal cFoglio As Short) As Boolean

        Dim rr As Boolean
        Try
            xWorkSheet = xWorkBook.Worksheets(cFoglio)
            vFoglio = xWorkSheet.Index
            rr = True
        Catch ex As Exception
            rr = False
        End Try

        VaiANumeroFoglio = rr

    End Function
    Public Property Foglio As Short
        Get
            ' Reports the index recorded by VaiAFoglio or VaiANumeroFoglio, not one set by this
            ' property's setter.
            Foglio = vFoglio
        End Get
        Set(Value As Short)
            ' Unlike VaiANumeroFoglio, an invalid index throws here.
            xWorkSheet = xWorkBook.Worksheets(Value)
        End Set
    End Property

    Public Function CancellaContenutoCelle(ByVal vRange As String) As Boolean

        ' vRange can be a single cell or an area such as "A1:C3".
        DevExpress.Spreadsheet.RangeExtensions.ClearContents(xWorkSheet(vRange))
        CancellaContenutoCelle = True

    End Function

    Public Function LeggiNumero(ByVal vdata As String) As Double

        cell = xWorkSheet.Cells(vdata)

        LeggiNumero = cell.Value.NumericValue

    End Function

    Public Function LeggiPercentuale(ByVal vdata As String) As Single

        cell = xWorkSheet.Cells(vdata)

        ' A stored fraction becomes a percent: 0.25 reads as 25.
        LeggiPercentuale = cell.Value.NumericValue * 100

    End Function
    Public Function ScriviPercentuale(ByVal vdata As String, ByVal vVal As Single) As Boolean

        cell = xWorkSheet.Cells(vdata)

        ' Inverse of LeggiPercentuale: 25 is stored as 0.25.
        cell.Value = vVal / 100

        ScriviPercentuale = True

    End Function
    Public Function LeggiData(ByVal vdata As String) As Date

        cell = xWorkSheet.Cells(vdata)

        LeggiData = cell.Value.DateTimeValue

    End Function
    Public Function ScriviData(ByVal vdata As String, ByVal vVal As Date) As Boolean

        cell = xWorkSheet.Cells(vdata)

        cell.Value = vVal

        ScriviData = True

    End Function
    Public Function LeggiTesto(ByVal vdata As String) As String

        cell = xWorkSheet.Cells(vdata)

        If cell.Value.Type = CellValueType.Numeric Then
            ' A number is converted to its string form; every other type is read through
            ' TextValue.
            LeggiTesto = cell.Value.NumericValue
        Else
            LeggiTesto = cell.Value.TextValue
        End If

    End Function

    Public Function LeggiFormula(ByVal vdata As String) As String

        cell = xWorkSheet.Cells(vdata)

        LeggiFormula = cell.Formula

    End Function
    Public Function ScriviFormula(ByVal vdata As String, ByVal vvalue As String) As Boolean

        Try
            ' Any error while setting the formula returns False rather than throwing.
            xWorkSheet.Cells(vdata).Formula = vvalue
            ScriviFormula = True

        Catch ex As Exception
            ScriviFormula = False
        End Try
    End Function

    Public Function ScriviNumero(ByVal vdata As String, ByVal vvalue As Double) As Boolean

        xWorkSheet.Cells(vdata).Value = vvalue

        ScriviNumero = True

    End Function

    Public Function ScriviTesto(ByVal vdata As String, ByVal vvalue As String) As Boolean

        cell = xWorkSheet.Cells(vdata)

        cell.Value = vvalue

        ScriviTesto = True

    End Function

    ''' <summary>
    ''' Codes are 1 for text, 2 for number, 3 for formula, 4 for date, 99 for empty, and 0 when none
    ''' match.
    ''' </summary>
    Public Function CellType(ByVal vdata As String) As Short

        Dim rr As Short
        cell = xWorkSheet.Cells(vdata)

        ' Later checks override earlier ones, so priority runs empty, date, formula, number, text;
        ' a formula that returns a number gives 3.
        If cell.Value.IsText = True Then
            rr = 1
        End If

        If cell.Value.IsNumeric = True Then
            rr = 2
        End If

        If cell.HasFormula = True Then
            rr = 3
        End If

        If cell.Value.IsDateTime = True Then
            rr = 4
        End If

        If cell.Value.IsEmpty = True Then
            rr = 99
        End If

        CellType = rr

    End Function

End Class
