Partial Public Class FamilyNOAReport_ZENROVEX_TALREVANArmenian
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupFooter9 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkOther As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private Sub FamilyNOAReport_ZENROVEX_TALREVANArmenian_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        ' CityStateZip is not a column in the data source. It must be registered here, before any
        ' FetchData, so the assignment in FetchData has a field to write to.
        Me.Fields.Add("CityStateZip")

    End Sub


    Private Sub FamilyNOAReport_ZENROVEX_TALREVANArmenian_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' The zip is formatted before CityStateZip is built below, so the combined line shows the
        ' formatted zip. Moving this after that line would print the raw value.
        Me.Fields("ZipCode").Value = Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")

        Me.Fields("PrimaryHomePhone").Value = Utilities.FormatField(Me.Fields("PrimaryHomePhone").Value, "PhoneNumber")
        ' Both parts are joined with a single space, e.g. "Fresno, CA" and "93721" give "Fresno,
        ' CA 93721".
        Me.Fields("CityStateZip").Value = Me.Fields("CityState").Value & " " & Me.Fields("ZipCode").Value
        'IM-364 - Space correction
        Me.Fields("NOAText").Value = vbNewLine & Me.Fields("NOAText").Value

        ' Visibility is set both ways on every record, so one record's setting does not carry over
        ' to the next.
        If Fields("OtherDistribution").Value = False Then
            txtOtherDistributionDesc.Visible = False
        Else
            txtOtherDistributionDesc.Visible = True
        End If

        ' The notice date shows if any one of the three delivery flags is set, and stays hidden
        ' only when none of them is.
        If Fields("Mailed").Value = True Or Fields("CertifiedMail").Value Or Fields("Given").Value = True Then
            txtNOADate.Visible = True
        Else
            txtNOADate.Visible = False
        End If

        'DT2355 17Nov2020 -START- Check for 'Family Fee' value on the hidden _FamilyFeeSchedule field & hide the child day(s) rate amount(s) if matched else leave it as is
        If Parameters("_FamilyFeeSchedule").Value = 1 Then
            txtPScDay.Visible = False
            txtPVacDay.Visible = False
        End If
        'DT2355 17Nov2020 -END- Check for 'Family Fee' value on the hidden _FamilyFeeSchedule field & hide the child day(s) rate amount(s) if matched else leave it as is

        If Fields("FamilyFeeType").Value IsNot Nothing And Not (Fields("FamilyFeeType").Value Is DBNull.Value) Then
            'Fee type 1: hide the child day rate
            If Fields("FamilyFeeType").Value = 1 Then
                ' Only the school-day rate is hidden for fee type 1. The vacation-day rate keeps
                ' whatever visibility it already has.
                txtPScDay.Visible = False
            End If
            'Fee type 2: hide the child vacation day rate
            If Fields("FamilyFeeType").Value = 2 Then
                txtPVacDay.Visible = False
            End If
        Else
            lblFamilyFee.Visible = False
            lblPTDaily.Visible = False
            lblFTDaily.Visible = False
        End If

        ' An empty HoursText hides the whole GroupHeader3 section.
        If Me.Fields("HoursText").Value.ToString = "" Then
            GroupHeader3.Visible = False
        End If
    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_TALREVANArmenian_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        '*************************************************************************
        'Date: 9/30/2009
        'Reason: Added additional parameters to the sp call Params.
        '        The sp is also getting the NOAs from the main NOA table.  This will 
        '        be discontinued.  The report uses the main tblFamilyNOA table for
        '        the 820 report.
        'Notes:
        '       ID issue 656
        '**************************************************************************

        Dim Params As New List(Of SqlClient.SqlParameter)
        ' The NOA ID is the only value passed to the stored procedure, so the schedule always
        ' belongs to the single NOA being printed.
        Params.Add(New SqlClient.SqlParameter("@criNOAID", Parameters("@criNOAID").Value))


        'CHANGE FOR CAREWEB (1)

        SubChildrenSchedule.Report = New FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule
        Dim db As New CAREData.DatabaseUtilities
        Dim ds1 As New DataSet
        ' The schedule is fetched once at report start, not once per record. Every record shares
        ' this one dataset.
        ds1 = db.ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", 5600, Params.ToArray)
        'CHANGE FOR CAREWEB (17)
        SubChildrenSchedule.Report.DataSource = ds1                                                    'Set subreport source to dataset
        ' This name must match a table in ds1, or the subreport binds to no rows.
        SubChildrenSchedule.Report.DataMember = "TableName"                 'Set subreport datamember


        ' First-page-only output works in two steps. GroupHeader7 no longer starts a new page, and
        ' the sections that would fill later pages are hidden.
        If CBool(Parameters("_FirstPageOnly").Value) = True Then
            GroupHeader7.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
            GroupHeader8.Visible = False
            GroupHeader9.Visible = False
        End If

    End Sub
End Class
