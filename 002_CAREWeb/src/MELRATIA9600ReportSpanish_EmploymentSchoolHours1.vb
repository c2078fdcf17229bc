' Before each detail row prints, stretches all seven day text boxes to the tallest one's height,
' then sizes the label and box to match.
Imports GrapeCity.ActiveReports.SectionReportModel
Public Class MELRATIA9600ReportSpanish_EmploymentSchoolHours1

  Private Sub Detail1_BeforePrint(ByVal sender As Object, ByVal e As EventArgs) Handles Detail1.BeforePrint

    Dim maxHeight As Decimal
    ' For example, heights 0.2, 0.5 and 0.3 give 0.5 for every day.
    maxHeight = (New Decimal() {Me.txtMonday.Height, Me.txtTuesday.Height, Me.txtWednesday.Height,
      Me.txtThursday.Height, Me.txtFriday.Height, Me.txtSaturday.Height,
      Me.txtSunday.Height}).Max()


    Me.txtMonday.Height = maxHeight
    Me.txtTuesday.Height = maxHeight
    Me.txtWednesday.Height = maxHeight
    Me.txtThursday.Height = maxHeight
    Me.txtFriday.Height = maxHeight
    Me.txtSaturday.Height = maxHeight
    Me.txtSunday.Height = maxHeight

    ' Kept 0.167 taller than the day boxes, so 0.5 gives 0.667.
    Me.lblDays.Height = maxHeight + 0.167
    Me.boxDates.Height = maxHeight + 0.167

  End Sub
 

End Class
