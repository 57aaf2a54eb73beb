' Stand-in for Microsoft Excel's automation server "Excel.Application", which "Export to Excel" in
' Form7-Form12 creates late-bound with CreateObject; there is no Excel here. It has only the members
' those handlers call, keeps the cells in memory, and SaveAs has the NPOI package write the
' workbook: a name ending in ".xls" gets the Excel 97-2003 format, any other name the .xlsx format.
Namespace Excel

    <System.Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class Application
        ' The instances not yet quit, as Excel's processes that are still running.
        Friend Shared ReadOnly Running As New List(Of Application)
        Public ReadOnly Workbooks As New Workbooks

        Public Sub New()
            Running.Add(Me)
        End Sub

        ' Closes every workbook, unsaved changes are lost, and ends the instance.
        Public Sub Quit()
            Workbooks.Close()
            Running.Remove(Me)
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly books As New List(Of Workbook)

        Public Function Add() As Workbook
            Dim book As New Workbook
            books.Add(book)
            Return book
        End Function

        Friend Sub Close()
            books.Clear()
        End Sub
    End Class

    ' A new workbook has one sheet, "Sheet1".
    Public Class Workbook
        Private ReadOnly sheets As New List(Of Worksheet) From {New Worksheet("Sheet1")}

        ' Counted from 1.
        Public Function Worksheets(index As Integer) As Worksheet
            Return sheets(index - 1)
        End Function

        Public Sub SaveAs(fileName As String)
            Dim book As NPOI.SS.UserModel.IWorkbook
            If IO.Path.GetExtension(fileName).ToLowerInvariant() = ".xls" Then
                book = New NPOI.HSSF.UserModel.HSSFWorkbook
            Else
                book = New NPOI.XSSF.UserModel.XSSFWorkbook
            End If
            For Each sheet As Worksheet In sheets
                sheet.WriteTo(book.CreateSheet(sheet.Name))
            Next
            Using file As New IO.FileStream(fileName, IO.FileMode.Create)
                book.Write(file)
            End Using
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly Name As String
        ' The cells written, by row and column counted from 0.
        Private ReadOnly cells As New Dictionary(Of (Integer, Integer), Cell)

        Friend Sub New(name As String)
            Me.Name = name
        End Sub

        ' One cell ("A1") or a block of cells ("A1:B1").
        Public Function Range(address As String) As Range
            Dim area = NPOI.SS.Util.CellRangeAddress.ValueOf(address)
            Dim found As New List(Of Cell)
            For row = area.FirstRow To area.LastRow
                For column = area.FirstColumn To area.LastColumn
                    If Not cells.ContainsKey((row, column)) Then cells((row, column)) = New Cell
                    found.Add(cells((row, column)))
                Next
            Next
            Return New Range(found)
        End Function

        Friend Sub WriteTo(sheet As NPOI.SS.UserModel.ISheet)
            For Each pair In cells
                Dim row = If(sheet.GetRow(pair.Key.Item1), sheet.CreateRow(pair.Key.Item1))
                Dim cell = row.CreateCell(pair.Key.Item2)
                If pair.Value.Value IsNot Nothing Then cell.SetCellValue(CStr(pair.Value.Value))
                If pair.Value.Bold OrElse pair.Value.Size > 0 Then
                    Dim font = sheet.Workbook.CreateFont()
                    font.IsBold = pair.Value.Bold
                    font.FontHeightInPoints = If(pair.Value.Size > 0, pair.Value.Size, sheet.Workbook.GetFontAt(0).FontHeightInPoints)
                    cell.CellStyle = sheet.Workbook.CreateCellStyle()
                    cell.CellStyle.SetFont(font)
                End If
            Next
        End Sub
    End Class

    ' What one cell holds; a Size of 0 keeps the workbook's default size.
    Friend Class Cell
        Friend Value As Object
        Friend Bold As Boolean
        Friend Size As Double
    End Class

    Public Class Range
        Private ReadOnly cells As List(Of Cell)
        Public ReadOnly Font As Font

        Friend Sub New(cells As List(Of Cell))
            Me.cells = cells
            Font = New Font(cells)
        End Sub

        Public WriteOnly Property Value As Object
            Set(value As Object)
                For Each cell As Cell In cells
                    cell.Value = value
                Next
            End Set
        End Property
    End Class

    Public Class Font
        Private ReadOnly cells As List(Of Cell)

        Friend Sub New(cells As List(Of Cell))
            Me.cells = cells
        End Sub

        Public WriteOnly Property Bold As Boolean
            Set(value As Boolean)
                For Each cell As Cell In cells
                    cell.Bold = value
                Next
            End Set
        End Property

        ' In points.
        Public WriteOnly Property Size As Double
            Set(value As Double)
                For Each cell As Cell In cells
                    cell.Size = value
                Next
            End Set
        End Property
    End Class
End Namespace
