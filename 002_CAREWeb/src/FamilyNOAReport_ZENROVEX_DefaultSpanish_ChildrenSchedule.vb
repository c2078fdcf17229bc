''' <summary>
''' Runs once per detail row of the children schedule. For regular hours and for vacation hours it
''' shows either one summary box or the seven per-day boxes, depending on whether the row's field is
''' empty.
''' </summary>
Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_ChildrenSchedule
    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        Dim RegHoursVal As Object = Me.Fields("RegularHours").Value
        Dim VacHoursVal As Object = Me.Fields("VacationHours").Value

        ' A non-empty regular-hours value hides the per-day boxes and shows the single box; an
        ' empty value does the reverse. This way only one view of regular hours appears on a row.
        If RegHoursVal <> "" Then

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

        ' Vacation hours are decided separately from regular hours, so one row can mix a single
        ' regular box with daily vacation boxes.
        If VacHoursVal <> "" Then

            txtvSun.Visible = False
            txtvMon.Visible = False
            txtvTue.Visible = False
            txtvWed.Visible = False
            txtvThur.Visible = False
            txtvFri.Visible = False
            txtvSat.Visible = False

            txtVacationHours.Visible = True

        Else

            txtvSun.Visible = True
            txtvMon.Visible = True
            txtvTue.Visible = True
            txtvWed.Visible = True
            txtvThur.Visible = True
            txtvFri.Visible = True
            txtvSat.Visible = True

            txtVacationHours.Visible = False

        End If

    End Sub

End Class
