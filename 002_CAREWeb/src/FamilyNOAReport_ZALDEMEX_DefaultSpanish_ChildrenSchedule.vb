''' <summary>
''' Chooses per detail row whether each schedule line shows one total box or seven per-day boxes,
''' deciding independently for regular hours (from the RegularHours field) and for vacation hours
''' (from the VacationHours field).
''' </summary>
Public Class FamilyNOAReport_ZALDEMEX_DefaultSpanish_ChildrenSchedule
    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        Dim programType As Object
        Dim vacationHours As Object
        ' programType holds the RegularHours field value; both values stay late-bound Objects, so
        ' the comparisons below are evaluated at run time.
        programType = Fields("RegularHours").Value
        vacationHours = Fields("VacationHours").Value

        ' A non-empty RegularHours value replaces the seven per-day regular boxes with the single
        ' total box.
        If programType <> "" Then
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

        ' Same rule for vacation, checked separately, so a row can show total regular hours beside
        ' daily vacation hours.
        If vacationHours <> "" Then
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
