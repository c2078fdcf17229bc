' Chooses, for each detail row of the ActiveReports children schedule, how regular and vacation
' hours are laid out. The Detail1 Format handler reads the RegularHours and VacationHours fields
' and switches control visibility before the row renders.
Imports GrapeCity.ActiveReports

Public Class FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule

    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format

    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        ' Both values are read as Object and compared with an empty string, so any non-empty value
        ' counts as present.
        Dim regularVar As Object = Fields("RegularHours").Value
        Dim vacationvar As Object = Fields("VacationHours").Value

        ' When RegularHours holds a value, the single total box replaces the seven per-day boxes;
        ' otherwise the per-day boxes show.
        If regularVar <> "" Then
            Me.txtrSun.Visible = False
            Me.txtrMon.Visible = False
            Me.txtrTue.Visible = False
            Me.txtrWed.Visible = False
            Me.txtrThur.Visible = False
            Me.txtrFri.Visible = False
            Me.txtrSat.Visible = False
            Me.txtRegularHours.Visible = True
        Else
            Me.txtrSun.Visible = True
            Me.txtrMon.Visible = True
            Me.txtrTue.Visible = True
            Me.txtrWed.Visible = True
            Me.txtrThur.Visible = True
            Me.txtrFri.Visible = True
            Me.txtrSat.Visible = True
            Me.txtRegularHours.Visible = False
        End If

        ' Vacation hours follow the same rule independently, so one row can mix a total with daily
        ' boxes.
        If vacationvar <> "" Then
            Me.txtvSun.Visible = False
            Me.txtvMon.Visible = False
            Me.txtvTue.Visible = False
            Me.txtvWed.Visible = False
            Me.txtvThur.Visible = False
            Me.txtvFri.Visible = False
            Me.txtvSat.Visible = False
            Me.txtVacationHours.Visible = True
        Else
            Me.txtvSun.Visible = True
            Me.txtvMon.Visible = True
            Me.txtvTue.Visible = True
            Me.txtvWed.Visible = True
            Me.txtvThur.Visible = True
            Me.txtvFri.Visible = True
            Me.txtvSat.Visible = True
            Me.txtVacationHours.Visible = False
        End If

    End Sub

End Class
