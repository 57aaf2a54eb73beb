' Stand-in for Microsoft Excel's automation server "Excel.Application", which "Export to Excel" in
' Form7-Form12 creates late-bound with CreateObject; there is no Excel here. It has only the members
' those handlers call, and the ClosedXML package writes the workbook: always in the .xlsx format,
' whatever the file name's extension.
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
            For Each book As Workbook In books
                book.Close()
            Next
            books.Clear()
        End Sub
    End Class

    ' A new workbook has one sheet, "Sheet1".
    Public Class Workbook
        Private ReadOnly book As New ClosedXML.Excel.XLWorkbook

        Friend Sub New()
            book.AddWorksheet("Sheet1")
        End Sub

        ' Counted from 1.
        Public Function Worksheets(index As Integer) As Worksheet
            Return New Worksheet(book.Worksheet(index))
        End Function

        Public Sub SaveAs(fileName As String)
            Using file As New IO.FileStream(fileName, IO.FileMode.Create)
                book.SaveAs(file)
            End Using
        End Sub

        Friend Sub Close()
            book.Dispose()
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly sheet As ClosedXML.Excel.IXLWorksheet

        Friend Sub New(sheet As ClosedXML.Excel.IXLWorksheet)
            Me.sheet = sheet
        End Sub

        ' One cell ("A1") or a block of cells ("A1:B1").
        Public Function Range(address As String) As Range
            Return New Range(sheet.Range(address))
        End Function
    End Class

    Public Class Range
        Private ReadOnly cells As ClosedXML.Excel.IXLRange
        Public ReadOnly Font As Font

        Friend Sub New(cells As ClosedXML.Excel.IXLRange)
            Me.cells = cells
            Font = New Font(cells.Style.Font)
        End Sub

        Public WriteOnly Property Value As Object
            Set(value As Object)
                cells.Value = ClosedXML.Excel.XLCellValue.FromObject(value)
            End Set
        End Property
    End Class

    Public Class Font
        Private ReadOnly style As ClosedXML.Excel.IXLFont

        Friend Sub New(style As ClosedXML.Excel.IXLFont)
            Me.style = style
        End Sub

        Public WriteOnly Property Bold As Boolean
            Set(value As Boolean)
                style.Bold = value
            End Set
        End Property

        ' In points.
        Public WriteOnly Property Size As Double
            Set(value As Double)
                style.FontSize = value
            End Set
        End Property
    End Class
End Namespace
