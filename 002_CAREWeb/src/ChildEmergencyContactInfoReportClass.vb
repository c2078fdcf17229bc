' Sets up extra report fields and fills footer controls from report parameters: two named fields
' are registered when data initializes, and group footers 2 and 3 copy parameter values into
' checkboxes and text boxes each time they are formatted.
Imports GrapeCity.ActiveReports

Partial Public Class ChildEmergencyContactInfoReport
    Inherits GrapeCity.ActiveReports.SectionReport


    Private Sub ChildEmergencyContactReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Fields.Add("EntryUserName")
        Fields.Add("UpdateUserName")

    End Sub

    Private Sub ChildEmergencyContactReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData


    End Sub

    Private Sub GroupFooter2_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter2.Format
        ' CBool raises an error if a parameter value cannot convert to Boolean.
        chckHospital.Checked = CBool(Parameters("_ContactHospital").Value)
        chckOther.Checked = CBool(Parameters("_Other").Value)
        txtOtherReason.Value = Parameters("_OtherReason").Value
    End Sub

    Private Sub GroupFooter3_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter3.Format
        ' The time is read again on every format of this footer.
        txtTime.Value = Parameters("_Time").Value
    End Sub
End Class
