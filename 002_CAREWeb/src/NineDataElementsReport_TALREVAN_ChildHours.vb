Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class NineDataElementsReport_TALREVAN_ChildHours

    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint
        Dim itemHeight As Double = 0

        'Get the greatest control height of the section
        For Each item In Me.Detail.Controls
            ' Only TextBoxes are measured, so the Child: label neither sets nor receives the
            ' shared height.
            If TypeOf item Is GrapeCity.ActiveReports.SectionReportModel.TextBox AndAlso item.Height > itemHeight Then
                itemHeight = item.Height
            End If
        Next

        'Set all controls' height to the greatest control height
        For Each item In Me.Detail.Controls
            If TypeOf item Is GrapeCity.ActiveReports.SectionReportModel.TextBox Then
                ' Equal heights keep the bordered cells' bottom edges level across the row.
                item.Height = itemHeight
            End If
        Next
    End Sub
End Class
