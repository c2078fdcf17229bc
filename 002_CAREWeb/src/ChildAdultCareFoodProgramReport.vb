' Adds two computed fields and per-record display logic to a section report. DataInitialize
' registers the month and year fields. FetchData then fills them from the @criStartDate parameter
' and decides whether four meal-count text boxes are shown.
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports

Partial Public Class ChildAdultCareFoodProgramReport
	Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    ''' <summary>
    ''' The fields must be registered here before FetchData assigns their values.
    ''' </summary>
    Private Sub ChildAdultCareFoodProgramReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ReportMonth")
        Me.Fields.Add("ReportYear")
    End Sub

    Private Sub ChildAdultCareFoodProgramReport_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' Zero-pads the month to two digits: March gives "003", trimmed to "03"; December gives
        ' "0012", trimmed to "12".
        Me.Fields("ReportMonth").Value = Right("00" & DatePart(DateInterval.Month, Convert.ToDateTime(Me.Parameters("@criStartDate").Value)), 2)
        Me.Fields("ReportYear").Value = DatePart(DateInterval.Year, Convert.ToDateTime(Me.Parameters("@criStartDate").Value))

        ' The counts are hidden only when non-operational days are excluded and the claiming
        ' method is 2; otherwise the Else branch shows them again, so a hidden state does not
        ' carry over.
        If CBool(Me.Parameters("@criExcludeNonOperationalDays").Value) And Me.Parameters("_ClaimingMethod").Value = 2 Then
            Me.txtNumberFreeMeals.Visible = False
            Me.txtNumberReducedMeals.Visible = False
            Me.txtNumberBaseMeals.Visible = False
            Me.txtTotalNumber.Visible = False
        Else
            Me.txtNumberFreeMeals.Visible = True
            Me.txtNumberReducedMeals.Visible = True
            Me.txtNumberBaseMeals.Visible = True
            Me.txtTotalNumber.Visible = True
        End If
    End Sub
End Class
