Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class NineDataElementsReport_Default_ChildHours
    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint
        Dim h As Double = 0
        With Detail
            ' Find the tallest TextBox and use it height
            For Each c In .Controls
                If TypeOf c Is TextBox Then
                    ' At design sizes txtChildName's 0.1666667 beats the hour boxes' 0.15625, so
                    ' every TextBox ends at 0.1666667.
                    If c.Height > h Then h = c.Height
                End If
            Next
            ' Set the Height to match our tallest TextBox
            For Each c In .Controls
                ' Labels and the line keep their own height.
                If TypeOf c Is TextBox Then
                    c.Height = h
                End If
            Next
        End With
    End Sub

End Class
