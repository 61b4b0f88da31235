' Stand-in for the spreadsheet host program that the test report code creates by its ProgId
' "Excel.Application". It holds only the members that code calls and works on real .xls files (NPOI HSSF).
Imports System.Runtime.InteropServices

Namespace Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Private ReadOnly _workbooks As New Workbooks()

        ' Nothing is ever shown, so the flag is only kept.
        Public Property Visible As Boolean

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        ' Workbooks still open are closed the way Close does, with the question for unsaved changes.
        Public Sub Quit()
            For Each wb As Workbook In _workbooks.Items.ToArray()
                wb.Close()
            Next
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Items As New List(Of Workbook)

        Public Function Open(Filename As String) As Workbook
            Dim wb As Workbook
            Using fs As New FileStream(Filename, FileMode.Open, FileAccess.Read)
                wb = New Workbook(Me, New HSSFWorkbook(fs), Filename)
            End Using
            Items.Add(wb)
            Return wb
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly _owner As Workbooks
        Friend ReadOnly Book As HSSFWorkbook
        Friend FullName As String
        Friend Saved As Boolean = True

        Friend Sub New(owner As Workbooks, book As HSSFWorkbook, path As String)
            _owner = owner
            Me.Book = book
            FullName = path
        End Sub

        Public Function Worksheets(Name As String) As Worksheet
            Dim sheet As ISheet = Book.GetSheet(Name)
            If sheet Is Nothing Then Throw New ArgumentException("No worksheet named '" & Name & "'.")
            Return New Worksheet(Me, sheet)
        End Function

        ' As with alerts on: a changed workbook asks whether to save it to its own file.
        Public Sub Close()
            If Not Saved AndAlso MsgBox("Do you want to save the changes you made to '" & Path.GetFileName(FullName) & "'?",
                                        MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, "Microsoft Excel") = MsgBoxResult.Yes Then
                Write(FullName)
            End If
            Book.Close()
            _owner.Items.Remove(Me)
        End Sub

        Friend Sub Write(path As String)
            Using fs As New FileStream(path, FileMode.Create, FileAccess.Write)
                Book.Write(fs)
            End Using
            FullName = path
            Saved = True
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly _book As Workbook
        Private ReadOnly _sheet As ISheet

        Friend Sub New(book As Workbook, sheet As ISheet)
            _book = book
            _sheet = sheet
        End Sub

        ' A single cell address such as "E2".
        Public Function Range(Cell1 As String) As Range
            Dim ref As New NPOI.SS.Util.CellReference(Cell1)
            Return New Range(_book, _sheet, ref.Row, ref.Col)
        End Function

        Public Function Cells(RowIndex As Integer, ColumnIndex As Integer) As Range
            Return New Range(_book, _sheet, RowIndex - 1, ColumnIndex - 1)
        End Function

        ' Writes the whole workbook, which from then on belongs to the new file.
        Public Sub SaveAs(Filename As String)
            _book.Write(Filename)
        End Sub
    End Class

    Public Class Range
        Private ReadOnly _book As Workbook
        Private ReadOnly _sheet As ISheet
        Private ReadOnly _row, _col As Integer

        Friend Sub New(book As Workbook, sheet As ISheet, row As Integer, col As Integer)
            _book = book
            _sheet = sheet
            _row = row
            _col = col
        End Sub

        ' An empty cell reads as Nothing.
        Public Property Value As Object
            Get
                Dim c As ICell = _sheet.GetRow(_row)?.GetCell(_col)
                If c Is Nothing Then Return Nothing
                Dim t As CellType = If(c.CellType = CellType.Formula, c.CachedFormulaResultType, c.CellType)
                Select Case t
                    Case CellType.String : Return c.StringCellValue
                    Case CellType.Numeric : Return c.NumericCellValue
                    Case CellType.Boolean : Return c.BooleanCellValue
                    Case Else : Return Nothing
                End Select
            End Get
            Set(v As Object)
                Dim r As IRow = If(_sheet.GetRow(_row), _sheet.CreateRow(_row))
                Dim c As ICell = If(r.GetCell(_col), r.CreateCell(_col))
                If v Is Nothing OrElse TypeOf v Is String AndAlso CStr(v) = "" Then
                    c.SetBlank()
                ElseIf TypeOf v Is Boolean Then
                    c.SetCellValue(CBool(v))
                ElseIf IsNumeric(v) AndAlso Not TypeOf v Is String Then
                    c.SetCellValue(CDbl(v))
                Else
                    c.SetCellValue(CStr(v))
                End If
                _book.Saved = False
            End Set
        End Property
    End Class

End Namespace
