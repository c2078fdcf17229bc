' Reads the first worksheet of an EPPlus package into a DataTable of strings: row 1 supplies the
' column names and each later row becomes one DataRow of displayed cell text.
Imports OfficeOpenXml

Public Module ExcelPackageExtensions
    <System.Runtime.CompilerServices.Extension()>
    Public Function ToDataTable(ByVal package As ExcelPackage) As DataTable
        Dim worksheet As ExcelWorksheet = package.Workbook.Worksheets.First()
        Dim table As New DataTable()
        ' A blank sheet has no Dimension and yields a table with no columns or rows.
        If worksheet.Dimension Is Nothing Then Return table
        For Each firstRowCell As ExcelRangeBase In worksheet.Cells(1, 1, 1, worksheet.Dimension.[End].Column)
            table.Columns.Add(Trim(firstRowCell.Text))
        Next
        For rowNumber As Integer = 2 To worksheet.Dimension.[End].Row
            Dim row As ExcelRange = worksheet.Cells(rowNumber, 1, rowNumber, worksheet.Dimension.[End].Column)
            Dim newRow As DataRow = table.NewRow()
            For Each cell As ExcelRangeBase In row
                newRow(cell.Start.Column - 1) = cell.Text
            Next
            table.Rows.Add(newRow)
        Next
        Return table
    End Function
End Module
