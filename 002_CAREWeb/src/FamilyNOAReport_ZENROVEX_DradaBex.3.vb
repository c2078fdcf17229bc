' Fills a notice report and its subreports. At report start, four stored procedures are run with
' the notice id, and a subreport is attached only when its first result table has rows. For an
' empty children or provider result, placeholder text is shown instead. Then, for each record, the
' fetch handler builds the address lines, formats the phone and extension, picks the distribution
' wording, and sets which fee boxes are visible. Both handlers read the report's Fields and
' Parameters.
Imports System.Data.SqlClient

Partial Public Class FamilyNOAReport_ZENROVEX_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub FamilyNOAReport_ZENROVEX_DradaBex_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Fields("City").Value, Fields("State").Value, Fields("ZipCode").Value, True)
        Fields("FamilyStateZip").Value = Fields("State").Value & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        Fields("ActionName").Value = Utilities.DefaultIfEmpty(Parameters("_ActionName").Value, "")
        Fields("AppealsContactPhone").Value = Utilities.FormatField((Fields("AppealsContactPhone").Value), "PhoneNumber")
        Fields("AgencyPhone").Value = Utilities.FormatField((Fields("AgencyPhone").Value), "PhoneNumber")
        ' The "ext. " prefix is added only when an extension exists, so an empty or null extension
        ' stays blank.
        If Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "").ToString() <> "" Then Fields("AgencyExtension").Value = "ext. " & Fields("AgencyExtension").Value
        ' These checks run in order and each can overwrite the last, so "Given" wins over
        ' "Mailed", which wins over "Certified". If none is "X", the box keeps whatever value it
        ' already had.
        If Utilities.DefaultIfEmpty(Fields("CertifiedMail").Value, "").ToString() = "X" Then txtNoticeDistribution.Value = "CERTIFIED MAIL"
        If Utilities.DefaultIfEmpty(Fields("Mailed").Value, "").ToString() = "X" Then txtNoticeDistribution.Value = "REGULAR MAIL"
        If Utilities.DefaultIfEmpty(Fields("Given").Value, "").ToString() = "X" Then txtNoticeDistribution.Value = "GIVEN TO PARENT"
        ' Both fee boxes are reset to visible for each record before the schedule and type rules
        ' hide them.
        txtPTFee.Visible = True
        txtFTFee.Visible = True
        ' Schedule 1 hides both fee boxes. The fee-type checks below can only hide boxes, never
        ' show them, so schedule 1 always ends with both boxes hidden.
        If Parameters("_FamilyFeeSchedule").Value = 1 Then
            txtPTFee.Visible = False
            txtFTFee.Visible = False
        End If
        ' Fee type 1 hides the part-time fee and type 2 hides the full-time fee. A null or any
        ' other type leaves both boxes as they were. Both boxes are made visible again at the start
        ' of each row, so a box hidden for one row does not stay hidden for later rows.
        If Fields("FamilyFeeType").Value IsNot Nothing And Fields("FamilyFeeType").Value IsNot DBNull.Value Then

            If Fields("FamilyFeeType").Value = 1 Then txtPTFee.Visible = False
            If Fields("FamilyFeeType").Value = 2 Then txtFTFee.Visible = False

        End If

    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_Default_Approval_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The same parameter list is turned into an array for each of the four procedure calls.
        Dim SqlParameterList As List(Of SqlParameter) = New List(Of SqlParameter)
        SqlParameterList.Add(New SqlParameter("@criNOAID", Parameters("@criNOAID").Value))

        Dim DSChildren As DataSet = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule ", SqlParameterList.ToArray())
        Dim DSProvider As DataSet = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptFamilyNOA_Provider", SqlParameterList.ToArray())
        Dim DSNeed As DataSet = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptFamilyNOA_MIRATIX_Need_CARENET", SqlParameterList.ToArray())
        Dim DSEligibility As DataSet = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptFamilyNOA_MIRATIX_Eligibility", SqlParameterList.ToArray())

        ' Each procedure is expected to return at least one table, because Tables(0) is read
        ' without a check. For need and eligibility, an empty result leaves the subreport
        ' unassigned and shows no placeholder.
        If DSNeed.Tables(0).Rows.Count > 0 Then
            rptFamilyNOA_MIRATIX_Need.Report = New FamilyNOAReport_ZENROVEX_DradaBex_Need()
            rptFamilyNOA_MIRATIX_Need.Report.DataSource = DSNeed
            rptFamilyNOA_MIRATIX_Need.Report.DataMember = "TableName"
        End If

        If DSEligibility.Tables(0).Rows.Count > 0 Then
            rptFamilyNOA_MIRATIX_Eligibility.Report = New FamilyNOAReport_ZENROVEX_DradaBex_Eligibility()
            rptFamilyNOA_MIRATIX_Eligibility.Report.DataSource = DSEligibility
            rptFamilyNOA_MIRATIX_Eligibility.Report.DataMember = "TableName"
        End If

        ' Unlike need and eligibility, an empty children result shows the no-detail text.
        If DSChildren.Tables(0).Rows.Count > 0 Then
            SubNOAChildrenSchedule.Report = New FamilyNOAReport_ZENROVEX_DradaBex_ChildrenSchedule()
            SubNOAChildrenSchedule.Report.DataSource = DSChildren
            SubNOAChildrenSchedule.Report.DataMember = "TableName"
        Else
            txtNoDetailChildren.Visible = True
        End If

        If DSProvider.Tables(0).Rows.Count > 0 Then
            SubFamilyNOA_Provider.Report = New FamilyNOAReport_ZENROVEX_DradaBex_Provider()
            SubFamilyNOA_Provider.Report.DataSource = DSProvider
            SubFamilyNOA_Provider.Report.DataMember = "TableName"
        Else
            txtNoDetailProvider.Visible = True
        End If

        ' When only the first page is wanted, GroupHeader5 and GroupHeader6 are hidden after the
        ' subreports are set up.
        If Parameters("_FirstPageOnly").Value = True Then

            GroupHeader5.Visible = False
            GroupHeader6.Visible = False

        End If
    End Sub
End Class
