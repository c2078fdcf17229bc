' For each detail record of the children schedule section report, chooses between a single summary
' text box and seven per-day text boxes, separately for regular hours and for vacation hours. The
' detail section's Format handler reads the current record's RegularHours and VacationHours fields
' and sets Visible flags so that only one layout of each kind prints. The two choices are
' independent, so a row can show summary regular hours beside per-day vacation hours.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class FamilyNOAReport_ZALDEMEX_Default_ChildrenSchedule

    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format

    End Sub
    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

        'Handles when to show each set of hours
        Dim regularHours As Object = Me.Fields("RegularHours").Value
        Dim vacationHours As Object = Me.Fields("VacationHours").Value

        ' A non-blank summary wins and the seven day boxes are hidden. For example, a RegularHours
        ' value of "40" leaves only txtRegularHours visible.
        If regularHours <> "" Then

            txtrSun.Visible = False
            txtrMon.Visible = False
            txtrTue.Visible = False
            txtrWed.Visible = False
            txtrThur.Visible = False
            txtrFri.Visible = False
            txtrSat.Visible = False
            txtRegularHours.Visible = True

        Else

            txtrSun.Visible = True
            txtrMon.Visible = True
            txtrTue.Visible = True
            txtrWed.Visible = True
            txtrThur.Visible = True
            txtrFri.Visible = True
            txtrSat.Visible = True
            txtRegularHours.Visible = False
        End If

        ' Vacation hours follow the same rule. Every Visible flag is set on both branches because
        ' controls keep their settings from the previous record.
        If vacationHours <> "" Then
            txtvSun.visible = False
            txtvMon.Visible = False
            txtvTue.Visible = False
            txtvWed.Visible = False
            txtvThur.Visible = False
            txtvFri.Visible = False
            txtvSat.Visible = False
            txtVacationHours.visible = True
        Else
            txtvSun.visible = True
            txtvMon.Visible = True
            txtvTue.Visible = True
            txtvWed.Visible = True
            txtvThur.Visible = True
            txtvFri.Visible = True
            txtvSat.Visible = True
            txtVacationHours.visible = False

        End If

    End Sub

End Class
