' Before each detail section prints, evens out the heights of the seven day label and text
' controls and sizes the days label and date box to span both rows.
Partial Public Class NineDataElementsReport_Default_EmploymentSchoolHours1

    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint
        Dim nHeight1 As Double = 0
        Dim nHeight2 As Double = 0
        Dim ii As Integer
        Dim sDay As String = ""
        Dim nHeight As Double = 0

        With Detail
            ' The first pass keeps the tallest label and tallest text box across all days, with ii
            ' 1 to 7 mapping to Sunday through Saturday.
            For ii = 1 To 7
                ' Control names must match the English day name of the DayOfWeek value, whatever
                ' the current culture, or the lookup fails.
                sDay = CType(ii - 1, DayOfWeek).ToString()
                If .Controls("lbl" & sDay).Height > nHeight1 Then nHeight1 = .Controls("lbl" & sDay).Height
                If .Controls("txt" & sDay).Height > nHeight2 Then nHeight2 = .Controls("txt" & sDay).Height
            Next

            ' The second pass applies both maxima so every day's row lines up.
            For ii = 1 To 7
                sDay = CType(ii - 1, DayOfWeek).ToString()

                .Controls("lbl" & sDay).Height = nHeight1
                .Controls("txt" & sDay).Height = nHeight2
            Next

            ' For example, labels 0.2 and text 0.5 tall give 0.7.
            nHeight = nHeight1 + nHeight2

            .Controls("lblDays").Height = nHeight
            .Controls("boxDates").Height = nHeight

        End With


    End Sub
End Class
