''' <summary>
''' Section report that adds two calculated phone fields, fills them from the raw phone fields for
''' each fetched record, and shows the detail divider on alternate rows.
''' </summary>
Public Class ConsentforEmergencyMedicalTreatmentReport

    ''' <summary>
    ''' The calculated fields must exist before FetchData assigns them.
    ''' </summary>
    Private Sub ConsentforEmergencyMedicalTreatmentReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("HomePhoneFormatted")
        Fields.Add("WorkPhoneFormatted")

    End Sub

    Private Sub ConsentforEmergencyMedicalTreatmentReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("HomePhoneFormatted").Value = Utilities.FixPhoneFormat(Me.Fields("PrimaryHomePhone").Value)
        Me.Fields("WorkPhoneFormatted").Value = Utilities.FixPhoneFormat(Me.Fields("WorkPhone").Value)
    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Mod 2 gives 1 for an odd count, which converts to True, so a count of 3 shows the
        ' divider and a count of 4 hides it.
        Me.lnDivider.Visible = (Me.txtCount.Value Mod 2)
    End Sub

End Class
