''' <summary>
''' Before the detail band prints, evens out its seven day columns so each label and each text
''' control matches the tallest of its kind, then sizes the days label, date box and variable text
''' box to fit.
''' </summary>
Public Class NineDataElementsReport_TALREVAN_EmploymentSchoolHours1


    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint
        ' Zero starts both running maximums, so any positive control height replaces them.
        Dim lblHeight As Double = 0.0
        Dim txtHeight As Double = 0.0
        Dim upperHeight As Double


        Dim dayName As String = ""
        Dim dayCount As Integer

        With Detail
            For dayCount = 1 To 7
                ' Controls are found by the English day name of the DayOfWeek value, whatever the
                ' current culture, so their names must match it.
                dayName = CType(dayCount - 1, DayOfWeek).ToString()
                If .Controls("lbl" & dayName).Height > lblHeight Then lblHeight = .Controls("lbl" & dayName).Height
                If .Controls("txt" & dayName).Height > txtHeight Then txtHeight = .Controls("txt" & dayName).Height
            Next

            ' Applies the maximums only after the first loop has checked every day.
            For dayCount = 1 To 7
                dayName = CType(dayCount - 1, DayOfWeek).ToString()
                .Controls("lbl" & dayName).Height = lblHeight
                .Controls("txt" & dayName).Height = txtHeight


            Next

            ' Label row stacked over text row, e.g. 0.2 plus 0.3 gives 0.5.
            upperHeight = lblHeight + txtHeight
            .Controls("lblDays").Height = upperHeight

            .Controls("boxDates").Height = upperHeight

            txtVariable.Height = txtHeight

        End With


    End Sub


End Class
