' Stand-in for Microsoft Excel, which can't be had here (no COM). It holds only the members that
' Form1's "Guardar a Excel" calls, and does their work on the .xls file through NPOI.

Public Class Application

    Public ReadOnly Property Workbooks As New Workbooks

    ' There is no Excel process to end: each workbook is closed on its own.
    Public Sub Quit()
    End Sub

End Class

Public Class Workbooks

    Public Function Open(Filename As String) As Workbook
        Return New Workbook(Filename)
    End Function

End Class

Public Class Workbook

    Private ReadOnly path As String
    Private ReadOnly book As HSSFWorkbook

    Friend Sub New(path As String)
        Me.path = path
        Using stream As New FileStream(path, FileMode.Open, FileAccess.Read)
            book = New HSSFWorkbook(stream)
        End Using
    End Sub

    Public Function Worksheets(name As String) As Worksheet
        Return New Worksheet(book.GetSheet(name))
    End Function

    Public Sub Save()
        Using stream As New FileStream(path, FileMode.Create, FileAccess.Write)
            book.Write(stream)
        End Using
    End Sub

    Public Sub Close()
        book.Close()
    End Sub

End Class

Public Class Worksheet

    Private ReadOnly sheet As ISheet

    Friend Sub New(sheet As ISheet)
        Me.sheet = sheet
    End Sub

    ' The used range starts at the first row and the leftmost column that hold a cell.
    Public ReadOnly Property UsedRange As Range
        Get
            Dim firstColumn As Integer = Integer.MaxValue
            For Each row As IRow In sheet
                firstColumn = Math.Min(firstColumn, row.FirstCellNum)
            Next
            Return New Range(sheet, sheet.FirstRowNum, firstColumn)
        End Get
    End Property

End Class

Public Class Range

    Private ReadOnly sheet As ISheet
    Private ReadOnly row As Integer
    Private ReadOnly column As Integer

    Friend Sub New(sheet As ISheet, row As Integer, column As Integer)
        Me.sheet = sheet
        Me.row = row
        Me.column = column
    End Sub

    ' Row and column are counted from 1 at the top-left cell of this range.
    Public ReadOnly Property Cells(rowIndex As Integer, columnIndex As Integer) As Range
        Get
            Return New Range(sheet, row + rowIndex - 1, column + columnIndex - 1)
        End Get
    End Property

    ' The value of the top-left cell: a number, a text, or Nothing where the cell is blank.
    Public Property Value As Object
        Get
            Dim cell As ICell = sheet.GetRow(row)?.GetCell(column)
            If cell Is Nothing OrElse cell.CellType = CellType.Blank Then Return Nothing
            If cell.CellType = CellType.String Then Return cell.StringCellValue
            Return cell.NumericCellValue
        End Get
        Set(value As Object)
            Dim sheetRow As IRow = If(sheet.GetRow(row), sheet.CreateRow(row))
            Dim cell As ICell = If(sheetRow.GetCell(column), sheetRow.CreateCell(column))
            If TypeOf value Is String Then cell.SetCellValue(CStr(value)) Else cell.SetCellValue(CDbl(value))
        End Set
    End Property

End Class
