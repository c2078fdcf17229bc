' Sizes the report's detail row for each record from the text length of its seven day fields. If
' any day is longer than 20 characters, the day text boxes, label and box all grow together.
' Otherwise every cell returns to the heights recorded on the first Format call. The shared
' originalHeights array and the cells array must list controls in the same order.
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports GrapeCity.ActiveReports.SectionReportModel


Public Class EssentialWorkerReport_EmploymentSchoolHours1

    ''' <summary>
    ''' Design heights of the nine cells, in cells order; stays Nothing until the first Format call
    ''' fills it.
    ''' </summary>
    Private originalHeights As Single()

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

        ' Only each value's character count matters, e.g. "9:00am-5:00pm" gives 13.
        Dim days = New Double() {Me.Fields("Monday").Value.ToString().Length, Me.Fields("Tuesday").Value.ToString().Length,
                Me.Fields("Wednesday").Value.ToString().Length, Me.Fields("Thursday").Value.ToString().Length, Me.Fields("Friday").Value.ToString().Length, Me.Fields("Saturday").Value.ToString().Length, Me.Fields("Sunday").Value.ToString().Length}
        Dim longest As Double
        ' One day of, say, 25 characters makes longest 25 and enlarges the whole row.
        longest = days.Max
        Dim cells = New ARControl() {txtMonday, txtTuesday, txtWednesday, txtThursday, txtFriday, txtSaturday, txtSunday, lblDays, boxDates}
        ' The heights are captured once, before any resizing, so they are the design sizes rather
        ' than enlarged ones.
        If originalHeights Is Nothing Then originalHeights = cells.Select(Function(c) c.Height).ToArray()


        ' Over 20 characters in any day, all seven cells grow together so the row stays even. The
        ' cells start at 0.1666667 and now end at 0.4267 (0.1666667 + 0.26), which the 0.43 label
        ' and box still cover.
        If longest > 20 Then
            txtMonday.Height = 0.26
            txtTuesday.Height = 0.26
            txtWednesday.Height = 0.26
            txtThursday.Height = 0.26
            txtFriday.Height = 0.26
            txtSaturday.Height = 0.26
            txtSunday.Height = 0.26
            lblDays.Height = 0.43
            boxDates.Height = 0.43
        Else
            ' Controls keep their height between records, so a short record after a long one would
            ' stay tall without this restore.
            For i = 0 To cells.Length - 1
                cells(i).Height = originalHeights(i)
            Next
        End If

    End Sub

End Class
