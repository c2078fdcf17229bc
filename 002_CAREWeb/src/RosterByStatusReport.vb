' Handles ActiveReports events for a roster report grouped by classroom and private-family status.
' Name fields are registered once when data initializes, then filled for each fetched record, and
' SSN is reformatted in place. A parameter can force a page break after each classroom footer.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class RosterByStatusReport
    Private Sub PrivateFamilyHeader_Format(sender As Object, e As EventArgs) Handles PrivateFamilyHeader.Format
        ' A value of exactly 1 shows the full-fee label and regular and vacation rates; any other
        ' value shows the full-time and part-time fee controls instead.
        Dim bFullFeeRate As Boolean = (txtPrivateFamily.Value = 1)

        lblFullFeeRate.Visible = bFullFeeRate
        txtFullFeeRateRegular.Visible = bFullFeeRate
        txtFullFeeRateVacation.Visible = bFullFeeRate

        lblFullTimeRate.Visible = Not bFullFeeRate
        lblPartTimeRate.Visible = Not bFullFeeRate
        txtPartTimeFee.Visible = Not bFullFeeRate
        txtFullTimeFee.Visible = Not bFullFeeRate
    End Sub

    Private Sub RosterByStatusReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These fields must exist before FetchData assigns them for each record.
        Me.Fields.Add("ChildName")
        Me.Fields.Add("FamilyName")
    End Sub

    Private Sub RosterByStatusReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Me.Fields("ChildName").Value = Utilities.FixName(Fields("FirstName").Value, Fields("LastName").Value, 2)
        Me.Fields("FamilyName").Value = Utilities.FixName(Fields("PrimaryFirstName").Value, Fields("PrimaryLastName").Value, 0)
        ' The formatted value overwrites the raw SSN field.
        Me.Fields("SSN").Value = Utilities.FormatField(Fields("SSN").Value, "SSN")

    End Sub

    Private Sub RosterByStatusReport_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        If CBool(Parameters("_PageBreakByGroup").Value) Then
            ClassroomIDFooter.NewPage = NewPage.After
        End If
    End Sub

End Class
