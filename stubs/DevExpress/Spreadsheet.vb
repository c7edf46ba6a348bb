' Stand-in for DevExpress.Spreadsheet (DevExpress cannot be had): workbooks, sheets and cells handed on to ClosedXML.
Imports ClosedXML.Excel

Namespace DevExpress.Spreadsheet
    Public Enum DocumentFormat
        Xlsx
    End Enum

    Public Enum CalculationEngineType
        ChainBased
    End Enum

    Public Enum CellValueType
        None
        Numeric
        Text
        DateTime
        [Boolean]
    End Enum

    Public Class WorkbookOptions
        ''' <summary>
        ''' Only stored: nothing in this stub reads it, whereas in DevExpress it selects the
        ''' calculation engine; formulas here are computed by ClosedXML.
        ''' </summary>
        Public Property CalculationEngineType As CalculationEngineType
    End Class

    Public Class Workbook
        Friend xl As XLWorkbook

        Public Sub New()
            xl = New XLWorkbook()
            xl.Worksheets.Add("Sheet1")
        End Sub

        Public ReadOnly Property Options As New WorkbookOptions

        Public ReadOnly Property Worksheets As WorksheetCollection
            Get
                Return New WorksheetCollection(xl)
            End Get
        End Property

        ''' <summary>
        ''' The format argument is ignored and the file is opened by ClosedXML as an xlsx workbook,
        ''' replacing the current one.
        ''' </summary>
        Public Sub LoadDocument(fileName As String, format As DocumentFormat)
            xl = New XLWorkbook(fileName)
        End Sub

        ''' <summary>
        ''' The format argument is ignored; ClosedXML's SaveAs decides the output.
        ''' </summary>
        Public Sub SaveDocument(fileName As String, format As DocumentFormat)
            xl.SaveAs(fileName)
        End Sub
    End Class

    Public Class WorksheetCollection
        Private ReadOnly xl As XLWorkbook

        Friend Sub New(xl As XLWorkbook)
            Me.xl = xl
        End Sub

        ' Sheets are counted from 0.
        Default Public ReadOnly Property Item(index As Integer) As Worksheet
            Get
                Return New Worksheet(xl.Worksheet(index + 1))
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Worksheet
            Get
                Return New Worksheet(xl.Worksheet(name))
            End Get
        End Property

        Public Function Add(name As String) As Worksheet
            Return New Worksheet(xl.Worksheets.Add(name))
        End Function

        Public Sub Remove(sheet As Worksheet)
            sheet.xl.Delete()
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly xl As IXLWorksheet

        Friend Sub New(xl As IXLWorksheet)
            Me.xl = xl
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return xl.Name
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return xl.Position - 1
            End Get
        End Property

        Public ReadOnly Property Cells(reference As String) As Cell
            Get
                Return New Cell(xl.Cell(reference))
            End Get
        End Property

        Default Public ReadOnly Property Item(reference As String) As CellRange
            Get
                Return New CellRange(xl.Range(reference))
            End Get
        End Property

        Public ReadOnly Property Columns As ColumnCollection
            Get
                Return New ColumnCollection(xl)
            End Get
        End Property
    End Class

    Public Class ColumnCollection
        Private ReadOnly xl As IXLWorksheet

        Friend Sub New(xl As IXLWorksheet)
            Me.xl = xl
        End Sub

        ' Columns are counted from 0.
        Default Public ReadOnly Property Item(index As Integer) As Column
            Get
                Return New Column(xl.Column(index + 1))
            End Get
        End Property
    End Class

    Public Class Column
        Private ReadOnly xl As IXLColumn

        Friend Sub New(xl As IXLColumn)
            Me.xl = xl
        End Sub

        Public ReadOnly Property Heading As String
            Get
                Return xl.ColumnLetter()
            End Get
        End Property
    End Class

    Public Class CellRange
        Friend ReadOnly xl As IXLRange

        Friend Sub New(xl As IXLRange)
            Me.xl = xl
        End Sub
    End Class

    Public Module RangeExtensions
        Public Sub ClearContents(range As CellRange)
            range.xl.Clear(XLClearOptions.Contents)
        End Sub
    End Module

    Public Class Cell
        Private ReadOnly xl As IXLCell

        Friend Sub New(xl As IXLCell)
            Me.xl = xl
        End Sub

        Public Property Value As CellValue
            Get
                If xl.IsEmpty() Then Return New CellValue(Nothing)
                ' ClosedXML computes formulas here.
                Dim v As Object = xl.Value
                If TypeOf v Is String OrElse TypeOf v Is Date OrElse TypeOf v Is Boolean Then Return New CellValue(v)
                Return New CellValue(CDbl(v))
            End Get
            Set(value As CellValue)
                If TypeOf value.raw Is String Then
                    xl.SetValue(CStr(value.raw)).SetDataType(XLDataType.Text)
                ElseIf value.raw Is Nothing Then
                    xl.Clear(XLClearOptions.Contents)
                Else
                    xl.Value = value.raw
                End If
            End Set
        End Property

        Public Property Formula As String
            Get
                If xl.HasFormula Then Return "=" & xl.FormulaA1
                Return xl.GetString()
            End Get
            Set(value As String)
                xl.FormulaA1 = value
            End Set
        End Property

        Public ReadOnly Property HasFormula As Boolean
            Get
                Return xl.HasFormula
            End Get
        End Property
    End Class

    Public Class CellValue
        Friend ReadOnly raw As Object

        Friend Sub New(raw As Object)
            Me.raw = raw
        End Sub

        ''' <summary>
        ''' Conversions exist only from Double, String and Date here; DevExpress's CellValue also
        ''' converts from Boolean.
        ''' </summary>
        Public Shared Widening Operator CType(value As Double) As CellValue
            Return New CellValue(value)
        End Operator

        Public Shared Widening Operator CType(value As String) As CellValue
            Return New CellValue(value)
        End Operator

        Public Shared Widening Operator CType(value As Date) As CellValue
            Return New CellValue(value)
        End Operator

        Public ReadOnly Property Type As CellValueType
            Get
                If TypeOf raw Is Double Then Return CellValueType.Numeric
                If TypeOf raw Is String Then Return CellValueType.Text
                If TypeOf raw Is Date Then Return CellValueType.DateTime
                If TypeOf raw Is Boolean Then Return CellValueType.Boolean
                Return CellValueType.None
            End Get
        End Property

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return Type = CellValueType.None
            End Get
        End Property

        Public ReadOnly Property IsNumeric As Boolean
            Get
                Return Type = CellValueType.Numeric
            End Get
        End Property

        Public ReadOnly Property IsText As Boolean
            Get
                Return Type = CellValueType.Text
            End Get
        End Property

        Public ReadOnly Property IsDateTime As Boolean
            Get
                Return Type = CellValueType.DateTime
            End Get
        End Property

        Public ReadOnly Property NumericValue As Double
            Get
                If IsNumeric Then Return CDbl(raw)
                Return 0
            End Get
        End Property

        Public ReadOnly Property DateTimeValue As Date
            Get
                If IsDateTime Then Return CDate(raw)
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property TextValue As String
            Get
                If IsText Then Return CStr(raw)
                Return Nothing
            End Get
        End Property
    End Class
End Namespace
