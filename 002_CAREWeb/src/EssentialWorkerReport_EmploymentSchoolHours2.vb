' Resizes the report's detail row each time it is formatted, so that long weekday hour text gets
' more room. All seven day text boxes switch together between two heights, and the days label and
' its surrounding box follow them.
Imports GrapeCity.ActiveReports

Public Class EssentialWorkerReport_EmploymentSchoolHours2

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

        Dim measures As Double() = {Me.Fields("Monday").Value.ToString().Length, Me.Fields("Tuesday").Value.ToString().Length,
                                   Me.Fields("Wednesday").Value.ToString().Length, Me.Fields("Thursday").Value.ToString().Length,
                                   Me.Fields("Friday").Value.ToString().Length, Me.Fields("Saturday").Value.ToString().Length,
                                   Me.Fields("Sunday").Value.ToString().Length}

        ' Only the character counts are compared, so a longest value of exactly 20 characters
        ' keeps the short row, while 21 characters gets the tall one.
        If measures.Max() > 20 Then
            Me.txtMonday.Height = 0.26
            Me.txtTuesday.Height = 0.26
            Me.txtWednesday.Height = 0.26
            Me.txtThursday.Height = 0.26
            Me.txtFriday.Height = 0.26
            Me.txtSaturday.Height = 0.26
            Me.txtSunday.Height = 0.26
            ' 0.43 is about 0.1667 plus 0.26, which follows the same header-plus-hour pattern as
            ' the short branch.
            Me.lblDays.Height = 0.43
            Me.boxDates.Height = 0.43
        Else
            Me.txtMonday.Height = 0.125
            Me.txtTuesday.Height = 0.125
            Me.txtWednesday.Height = 0.125
            Me.txtThursday.Height = 0.125
            Me.txtFriday.Height = 0.125
            Me.txtSaturday.Height = 0.125
            Me.txtSunday.Height = 0.125
            ' 0.2917 is the 0.1667 header row plus the 0.125 hour row.
            Me.lblDays.Height = 0.2917
            Me.boxDates.Height = 0.2917

        End If

    End Sub

End Class
