' Stands in for Microsoft Excel driven through COM (Microsoft.Office.Interop.Excel): only the
' types and members the forms call. A workbook is held in memory as its sheets' cell values;
' Workbooks.Open reads .xls or .xlsx and Worksheet.SaveAs writes the whole workbook, .xlsx by
' that extension and .xls otherwise, through NPOI.
Namespace Microsoft.Office.Interop.Excel

    Public Enum XlPlatform
        xlMacintosh = 1
        xlWindows = 2
        xlMSDOS = 3
    End Enum

    Public Class Application
        Private ReadOnly books As New Workbooks

        ''' <summary>
        ''' Visible is only stored and no window is ever shown, whereas setting it in Excel shows or
        ''' hides the application window.
        ''' </summary>
        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean = True

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return books
            End Get
        End Property

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Public Sub Quit()
            books.Close()
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Private ReadOnly books As New List(Of Workbook)

        ' Only the file name counts: the workbook is read and never written back to it.
        Public Function Open(ByVal Filename As String, Optional ByVal UpdateLinks As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing, _
                             Optional ByVal Format As Object = Nothing, Optional ByVal Password As Object = Nothing, Optional ByVal WriteResPassword As Object = Nothing, _
                             Optional ByVal IgnoreReadOnlyRecommended As Object = Nothing, Optional ByVal Origin As Object = Nothing, Optional ByVal Delimiter As Object = Nothing, _
                             Optional ByVal Editable As Object = Nothing, Optional ByVal Notify As Object = Nothing, Optional ByVal Converter As Object = Nothing, _
                             Optional ByVal AddToMru As Object = Nothing) As Workbook
            ' Every optional argument is ignored, so a password or read-only flag has no effect
            ' here, unlike in Excel.
            Dim book As New Workbook
            Using stream As New IO.FileStream(Filename, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                Dim source As IWorkbook = WorkbookFactory.Create(stream)
                For s As Integer = 0 To source.NumberOfSheets - 1
                    Dim sheet As New Worksheet(book, source.GetSheetName(s))
                    For Each row As IRow In source.GetSheetAt(s)
                        For Each cell As ICell In row.Cells
                            ' A date-formatted cell is kept as its Double serial number, whereas
                            ' Excel's Range.Value gives a Date; error cells are dropped.
                            Select Case If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
                                Case CellType.Numeric : sheet.SetCell(row.RowNum + 1, cell.ColumnIndex + 1, cell.NumericCellValue)
                                Case CellType.String : sheet.SetCell(row.RowNum + 1, cell.ColumnIndex + 1, cell.StringCellValue)
                                Case CellType.Boolean : sheet.SetCell(row.RowNum + 1, cell.ColumnIndex + 1, cell.BooleanCellValue)
                            End Select
                        Next
                    Next
                    book.Worksheets.List.Add(sheet)
                Next
            End Using
            books.Add(book)
            Return book
        End Function

        ' A new workbook has one empty sheet, Sheet1.
        Public Function Add() As Workbook
            Dim book As New Workbook
            book.Worksheets.List.Add(New Worksheet(book, "Sheet1"))
            books.Add(book)
            Return book
        End Function

        Public Sub Close()
            books.Clear()
        End Sub
    End Class

    Public Class Workbook
        Public ReadOnly Property Worksheets As New Sheets

        Friend Sub Save(ByVal Filename As String)
            Dim target As IWorkbook
            If IO.Path.GetExtension(Filename).ToLowerInvariant() = ".xlsx" Then
                target = New NPOI.XSSF.UserModel.XSSFWorkbook
            Else
                target = New NPOI.HSSF.UserModel.HSSFWorkbook
            End If
            For Each sheet As Worksheet In Worksheets.List
                Dim written As ISheet = target.CreateSheet(sheet.Name)
                For Each pair As KeyValuePair(Of (Row As Integer, Column As Integer), Object) In sheet.Values
                    Dim row As IRow = If(written.GetRow(pair.Key.Row - 1), written.CreateRow(pair.Key.Row - 1))
                    Dim cell As ICell = row.CreateCell(pair.Key.Column - 1)
                    If TypeOf pair.Value Is Boolean Then
                        cell.SetCellValue(CBool(pair.Value))
                    ElseIf IsNumeric(pair.Value) AndAlso Not TypeOf pair.Value Is String Then
                        cell.SetCellValue(CDbl(pair.Value))
                    Else
                        cell.SetCellValue(pair.Value.ToString())
                    End If
                Next
            Next
            ' The file is overwritten without a prompt whatever DisplayAlerts holds, whereas Excel
            ' asks first when DisplayAlerts is True.
            Using stream As New IO.FileStream(Filename, IO.FileMode.Create, IO.FileAccess.Write)
                target.Write(stream)
            End Using
        End Sub
    End Class

    Public Class Sheets
        Friend ReadOnly List As New List(Of Worksheet)

        ' Index counts from 1.
        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                ' Only a number works here; Excel also accepts a sheet name, which makes CInt
                ' throw in this stub.
                Return List(CInt(Index) - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly book As Workbook
        ' The cells that hold a value, by 1-based row and column.
        Friend ReadOnly Values As New SortedDictionary(Of (Row As Integer, Column As Integer), Object)

        Public Property Name As String

        Friend Sub New(ByVal book As Workbook, ByVal name As String)
            Me.book = book
            Me.Name = name
        End Sub

        Friend Function GetCell(ByVal row As Integer, ByVal column As Integer) As Object
            Dim value As Object = Nothing
            Values.TryGetValue((row, column), value)
            Return value
        End Function

        Friend Sub SetCell(ByVal row As Integer, ByVal column As Integer, ByVal value As Object)
            If value Is Nothing OrElse IsDBNull(value) OrElse value.Equals("") Then
                Values.Remove((row, column))
            Else
                Values((row, column)) = value
            End If
        End Sub

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, 1048576, 16384)
            End Get
        End Property

        ' Cell1 and Cell2 are A1-style references of two opposite corners.
        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Get
                ' A single reference with a colon, such as "A1:B2", is not parsed here, though
                ' Excel accepts it as Cell1.
                Dim a As Integer() = ParseA1(Cell1)
                Dim b As Integer() = If(Cell2 Is Nothing, a, ParseA1(Cell2))
                Return New Range(Me, Math.Min(a(0), b(0)), Math.Min(a(1), b(1)), Math.Max(a(0), b(0)), Math.Max(a(1), b(1)))
            End Get
        End Property

        ' From the first to the last row and column that hold a value; A1 on an empty sheet.
        Public ReadOnly Property UsedRange As Range
            Get
                If Values.Count = 0 Then Return New Range(Me, 1, 1, 1, 1)
                Return New Range(Me, Values.Keys.Min(Function(k) k.Row), Values.Keys.Min(Function(k) k.Column), _
                                 Values.Keys.Max(Function(k) k.Row), Values.Keys.Max(Function(k) k.Column))
            End Get
        End Property

        ' Saves the workbook the sheet belongs to.
        Public Sub SaveAs(ByVal Filename As String)
            book.Save(Filename)
        End Sub

        Private Shared Function ParseA1(ByVal reference As Object) As Integer()
            Dim text As String = reference.ToString().ToUpperInvariant()
            Dim column As Integer = 0
            Dim i As Integer = 0
            Do While Char.IsLetter(text(i))
                column = column * 26 + AscW(text(i)) - AscW("A"c) + 1
                i += 1
            Loop
            Return New Integer() {CInt(text.Substring(i)), column}
        End Function
    End Class

    Public Class Range
        Private ReadOnly sheet As Worksheet
        Private ReadOnly top, left, bottom, right As Integer
        Private ReadOnly countRows As Boolean

        Friend Sub New(ByVal sheet As Worksheet, ByVal top As Integer, ByVal left As Integer, ByVal bottom As Integer, ByVal right As Integer, Optional ByVal countRows As Boolean = False)
            Me.sheet = sheet
            Me.top = top
            Me.left = left
            Me.bottom = bottom
            Me.right = right
            Me.countRows = countRows
        End Sub

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(sheet, top, left, bottom, right)
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(sheet, top, left, bottom, right, True)
            End Get
        End Property

        ' Of rows when taken from Rows, else of cells.
        Public ReadOnly Property Count As Integer
            Get
                Return If(countRows, bottom - top + 1, (bottom - top + 1) * (right - left + 1))
            End Get
        End Property

        ' One cell's value, or for more cells a two-dimensional array indexed (row, column) from 1.
        Public ReadOnly Property Value As Object
            Get
                ' Value has no setter here, whereas in Excel assigning an array to it writes the
                ' cells.
                If top = bottom AndAlso left = right Then Return sheet.GetCell(top, left)
                Dim result As Array = Array.CreateInstance(GetType(Object), New Integer() {bottom - top + 1, right - left + 1}, New Integer() {1, 1})
                For r As Integer = top To bottom
                    For c As Integer = left To right
                        result.SetValue(sheet.GetCell(r, c), r - top + 1, c - left + 1)
                    Next
                Next
                Return result
            End Get
        End Property

        ' The cell at RowIndex, ColumnIndex counted from 1 within this range; setting it sets the
        ' cell's value.
        Default Public Property Item(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Object
            Get
                Return New Range(sheet, top + CInt(RowIndex) - 1, left + CInt(ColumnIndex) - 1, top + CInt(RowIndex) - 1, left + CInt(ColumnIndex) - 1)
            End Get
            Set(ByVal value As Object)
                sheet.SetCell(top + CInt(RowIndex) - 1, left + CInt(ColumnIndex) - 1, value)
            End Set
        End Property
    End Class

End Namespace
