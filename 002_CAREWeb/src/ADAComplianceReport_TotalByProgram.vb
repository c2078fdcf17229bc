''' <summary>
''' Sets each detail row's ADA to present days over enrolled days as a percentage, or zero when
''' enrolled days aren't positive.
''' </summary>
Public Class ADAComplianceReport_TotalByProgram

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        If txtTotalProgramEnrolledDays.Value IsNot Nothing And txtTotalProgramEnrolledDays.Value > 0 Then
            ' For example, 45 present over 50 enrolled gives 0.9, which this format shows as
            ' "90%".
            txtTotalProgramADA.Value = CDec(txtTotalProgramPresent.Value / txtTotalProgramEnrolledDays.Value).ToString("#0.##%")
        Else
            txtTotalProgramADA.Value = 0

        End If
    End Sub

End Class
