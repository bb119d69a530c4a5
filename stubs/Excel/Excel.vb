' Stand-in for Microsoft.Office.Interop.Excel: workbooks and cells are kept in memory (in ClosedXML's
' workbook model) and SaveAs writes a real .xlsx file.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlHAlign
        xlHAlignCenter = -4108
    End Enum

    Public Enum XlFileFormat
        xlOpenXMLWorkbook = 51
        xlExcel8 = 56
    End Enum

    <ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks
        Public Property DisplayAlerts As Boolean = True

        ''' <summary>The workbook opened last that is still open.</summary>
        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return Workbooks.Open.LastOrDefault()
            End Get
        End Property

        Public Sub Quit()
            Workbooks.Close()
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Open As New List(Of Workbook)

        ''' <summary>A new workbook with one empty sheet, which becomes the active workbook.</summary>
        Public Function Add(Optional Template As Object = Nothing) As Workbook
            Dim book As New Workbook(Me)
            Open.Add(book)
            Return book
        End Function

        Public Sub Close()
            Open.Clear()
        End Sub
    End Class

    Public Class Workbook
        Friend ReadOnly Book As New XLWorkbook()
        Private ReadOnly _owner As Workbooks
        Private _path As String

        Friend Sub New(owner As Workbooks)
            _owner = owner
            Book.AddWorksheet("Sheet1")
            Worksheets = New Sheets(Book)
        End Sub

        Public ReadOnly Property Worksheets As Sheets

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return New Worksheet(If(Book.Worksheets.FirstOrDefault(Function(s) s.TabActive), Book.Worksheet(1)))
            End Get
        End Property

        ''' <summary>Writes the workbook as an .xlsx package to Filename (whatever its extension or FileFormat: the stand-in writes no other format).</summary>
        Public Sub SaveAs(Filename As Object, Optional FileFormat As Object = Nothing)
            _path = Path.GetFullPath(CStr(Filename))
            Dim ms As New MemoryStream ' left open: the workbook reads it again when it is saved again
            Book.SaveAs(ms)
            File.WriteAllBytes(_path, ms.ToArray())
        End Sub

        Public Sub Close(Optional SaveChanges As Object = Nothing)
            If SaveChanges IsNot Nothing AndAlso CBool(SaveChanges) AndAlso _path IsNot Nothing Then SaveAs(_path)
            _owner.Open.Remove(Me)
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly _book As XLWorkbook

        Friend Sub New(book As XLWorkbook)
            _book = book
        End Sub

        ''' <summary>A sheet by its 1-based position or by its name.</summary>
        Default Public ReadOnly Property Item(Index As Object) As Worksheet
            Get
                If TypeOf Index Is String Then Return New Worksheet(_book.Worksheet(CStr(Index)))
                Return New Worksheet(_book.Worksheet(CInt(Index)))
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly Sheet As IXLWorksheet

        Friend Sub New(sheet As IXLWorksheet)
            Me.Sheet = sheet
        End Sub

        Public Property Name As String
            Get
                Return Sheet.Name
            End Get
            Set(value As String)
                Sheet.Name = value
            End Set
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Sheet, 1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber, "x"c)
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Sheet, 1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber, "r"c)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Sheet, 1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber, "c"c)
            End Get
        End Property

        ''' <summary>The block spanned by Cell1 and Cell2, each a Range or an A1 address such as "A1:D9".</summary>
        Public ReadOnly Property Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Get
                Dim a = Bounds(Cell1)
                Dim b = If(Cell2 Is Nothing, a, Bounds(Cell2))
                Return New Range(Sheet, Math.Min(a(0), b(0)), Math.Min(a(1), b(1)), Math.Max(a(2), b(2)), Math.Max(a(3), b(3)), "x"c)
            End Get
        End Property

        Private Function Bounds(cell As Object) As Integer()
            Dim r = TryCast(cell, Range)
            If r IsNot Nothing Then Return {r.Row1, r.Col1, r.Row2, r.Col2}
            Dim address = Sheet.Range(CStr(cell)).RangeAddress
            Return {address.FirstAddress.RowNumber, address.FirstAddress.ColumnNumber, address.LastAddress.RowNumber, address.LastAddress.ColumnNumber}
        End Function
    End Class

    ''' <summary>A block of cells (rows Row1..Row2, columns Col1..Col2); Kind tells whether its items are
    ''' rows ("r"), columns ("c") or cells ("x").</summary>
    Public Class Range
        Friend ReadOnly Sheet As IXLWorksheet
        Friend ReadOnly Row1, Col1, Row2, Col2 As Integer
        Private ReadOnly _kind As Char

        Friend Sub New(sheet As IXLWorksheet, row1 As Integer, col1 As Integer, row2 As Integer, col2 As Integer, kind As Char)
            Me.Sheet = sheet : Me.Row1 = row1 : Me.Col1 = col1 : Me.Row2 = row2 : Me.Col2 = col2 : _kind = kind
        End Sub

        ''' <summary>Item(row, column) is one cell counted from this block's top left; Item(n) is its n-th
        ''' row, column or cell (by rows). Setting it sets that part's value.</summary>
        Default Public Property Item(RowIndex As Object, Optional ColumnIndex As Object = Nothing) As Object
            Get
                Return Part(RowIndex, ColumnIndex)
            End Get
            Set(value As Object)
                Part(RowIndex, ColumnIndex).Value = value
            End Set
        End Property

        Private Function Part(rowIndex As Object, columnIndex As Object) As Range
            Dim n = CInt(rowIndex) - 1
            If columnIndex IsNot Nothing Then Return New Range(Sheet, Row1 + n, Col1 + CInt(columnIndex) - 1, Row1 + n, Col1 + CInt(columnIndex) - 1, "x"c)
            Select Case _kind
                Case "r"c : Return New Range(Sheet, Row1 + n, Col1, Row1 + n, Col2, "r"c)
                Case "c"c : Return New Range(Sheet, Row1, Col1 + n, Row2, Col1 + n, "c"c)
            End Select
            Dim width = Col2 - Col1 + 1
            Return New Range(Sheet, Row1 + n \ width, Col1 + n Mod width, Row1 + n \ width, Col1 + n Mod width, "x"c)
        End Function

        Private ReadOnly Property Block As IXLRange
            Get
                Return Sheet.Range(Row1, Col1, Row2, Col2)
            End Get
        End Property

        ''' <summary>One cell's value, or a 1-based 2-D array for a block; setting a 2-D array fills the
        ''' block from its top left, any other value goes into every cell.</summary>
        Public Property Value As Object
            Get
                If Row1 = Row2 AndAlso Col1 = Col2 Then Return FromCell(Sheet.Cell(Row1, Col1).Value)
                Dim a = Array.CreateInstance(GetType(Object), {Row2 - Row1 + 1, Col2 - Col1 + 1}, {1, 1})
                For r = Row1 To Row2
                    For c = Col1 To Col2
                        a.SetValue(FromCell(Sheet.Cell(r, c).Value), r - Row1 + 1, c - Col1 + 1)
                    Next
                Next
                Return a
            End Get
            Set(value As Object)
                Dim a = TryCast(value, Array)
                If a Is Nothing OrElse a.Rank <> 2 Then
                    Block.Value = ToCell(value)
                    Return
                End If
                For r = 0 To Math.Min(a.GetLength(0), Row2 - Row1 + 1) - 1
                    For c = 0 To Math.Min(a.GetLength(1), Col2 - Col1 + 1) - 1
                        Sheet.Cell(Row1 + r, Col1 + c).Value = ToCell(a.GetValue(a.GetLowerBound(0) + r, a.GetLowerBound(1) + c))
                    Next
                Next
            End Set
        End Property

        Public WriteOnly Property Value2 As Object
            Set(value As Object)
                Me.Value = value
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Sheet.Cell(Row1, Col1).Style.Font, Block.Style.Font)
            End Get
        End Property

        Public Property HorizontalAlignment As Object
            Get
                Return If(Sheet.Cell(Row1, Col1).Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center, XlHAlign.xlHAlignCenter, 1)
            End Get
            Set(value As Object)
                Block.Style.Alignment.Horizontal = If(CInt(value) = XlHAlign.xlHAlignCenter, XLAlignmentHorizontalValues.Center, XLAlignmentHorizontalValues.General)
            End Set
        End Property

        Public Property RowHeight As Object
            Get
                Return Sheet.Row(Row1).Height
            End Get
            Set(value As Object)
                For r = Row1 To LastRow()
                    Sheet.Row(r).Height = CDbl(value)
                Next
            End Set
        End Property

        Public Sub Merge()
            Block.Merge()
        End Sub

        ''' <summary>Fits the widths of this block's columns (or the heights of its rows) to what they hold.</summary>
        Public Sub AutoFit()
            If _kind = "r"c Then
                For r = Row1 To LastRow()
                    Sheet.Row(r).AdjustToContents()
                Next
            Else
                For c = Col1 To LastColumn()
                    Sheet.Column(c).AdjustToContents()
                Next
            End If
        End Sub

        ' Whole-sheet blocks are walked only as far as the cells in use.
        Private Function LastRow() As Integer
            Dim used = Sheet.LastRowUsed()
            Return Math.Min(Row2, If(used Is Nothing, Row1, Math.Max(Row1, used.RowNumber())))
        End Function

        Private Function LastColumn() As Integer
            Dim used = Sheet.LastColumnUsed()
            Return Math.Min(Col2, If(used Is Nothing, Col1, Math.Max(Col1, used.ColumnNumber())))
        End Function

        Friend Shared Function ToCell(value As Object) As XLCellValue
            Try
                Return XLCellValue.FromObject(value, Globalization.CultureInfo.CurrentCulture)
            Catch ex As Exception ' a value no cell type holds is stored as its text
                Return value.ToString()
            End Try
        End Function

        Friend Shared Function FromCell(value As XLCellValue) As Object
            Select Case value.Type
                Case XLDataType.Blank : Return Nothing
                Case XLDataType.Boolean : Return value.GetBoolean()
                Case XLDataType.Number : Return value.GetNumber()
                Case XLDataType.Text : Return value.GetText()
                Case XLDataType.DateTime : Return value.GetDateTime()
                Case Else : Return value.ToString()
            End Select
        End Function
    End Class

    ''' <summary>The font of a range: read from its top-left cell, set on all its cells.</summary>
    Public Class Font
        Private ReadOnly _first As IXLFont, _all As IXLFont

        Friend Sub New(first As IXLFont, all As IXLFont)
            _first = first : _all = all
        End Sub

        Public Property Bold As Object
            Get
                Return _first.Bold
            End Get
            Set(value As Object)
                _all.Bold = CBool(value)
            End Set
        End Property

        Public Property Size As Object
            Get
                Return _first.FontSize
            End Get
            Set(value As Object)
                _all.FontSize = CDbl(value)
            End Set
        End Property
    End Class
End Namespace
