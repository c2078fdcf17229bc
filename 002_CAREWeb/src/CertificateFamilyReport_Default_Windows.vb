' Fills and formats a sectioned certificate report for a family's child-care arrangement.
' DataInitialize registers calculated fields, then FetchData runs once per record, reading raw
' columns and writing the derived values those fields display, and loading the logo picture.
' Section Format events then choose which controls print: schedule controls in the detail, fee
' boxes in the child header, and paid-by controls in the provider footer, which also attaches a
' text subreport. The calculated fields must exist before FetchData assigns them, which
' ActiveReports ensures by raising DataInitialize before any FetchData.
Imports System.Web

Partial Public Class CertificateFamilyReport_Default_Windows
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents txtChildDOB As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblStopDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCertificateRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line143 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line144 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line145 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line146 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblCertificateNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSchedule As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblScheduleID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnScheduleID As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblCertificate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line263 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line153 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label452 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line453 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line454 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label449 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label451 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreement As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreementRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreementNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnStopDate As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line150 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents FeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line148 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Adds calculated fields that no source column supplies, so FetchData can assign them. Fields
    ''' it reads but never adds, such as AgencyPhone or Memo, are expected to come from the data
    ''' source itself.
    ''' </summary>
    Private Sub CertificateFamilyReport_Default_Windows_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyPhoneExtension")
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("ChildAge")
        Fields.Add("MemoOverRMR")
        Fields.Add("ProviderAddress")
        Fields.Add("PaidByAgency")
        Fields.Add("FeeRateType")
    End Sub

    Private Sub CertificateFamilyReport_Default_Windows_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Appends the extension only when one is present, so phone "5551234" with extension "12"
        ' becomes the formatted phone followed by " Ext. 12". Trim strips the outer spaces left
        ' when parts are blank.
        Dim strPhone As String = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, ""))
        Dim strExtension As String = Utilities.DefaultIfEmpty(Fields("Extension").Value, "")
        If strExtension <> "" Then strPhone = strPhone & " Ext. " & strExtension
        Fields("AgencyPhoneExtension").Value = Trim(strPhone)

        ' The family line is built from the parent's first and last names, while the child line
        ' below uses the record's own FirstName and LastName.
        Fields("FamilyName").Value = Utilities.FixName(Fields("ParentFirstName").Value, Fields("ParentLastName").Value, 1)
        Fields("ChildName").Value = Utilities.FixName(Fields("FirstName").Value, Fields("LastName").Value, 1)
        ' ChildAge is left blank when BirthDate is null.
        If Fields("BirthDate").Value IsNot DBNull.Value Then Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Fields("BirthDate").Value)) Else Fields("ChildAge").Value = ""

        ' Overwrites RateType in place with its first character, so "Daily" becomes "D" and an
        ' empty value becomes "".
        Fields("RateType").Value = Left(Utilities.DefaultIfEmpty(Fields("RateType").Value, ""), 1)
        ' The fixed market-rate sentence always appears. A non-empty Memo is added after it on a
        ' new line, so Memo "See notes" yields the sentence, a line break, then "See notes".
        Fields("MemoOverRMR").Value = "Rates are at or over the Market Rate Maximum." & IIf(Utilities.DefaultIfEmpty(Fields("Memo").Value, Nothing) Is Nothing, "", vbCrLf & Fields("Memo").Value)

        ' Joins the street lines and city/state/zip with single spaces. A blank ProviderAddress2
        ' therefore leaves two spaces between the other parts.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        ' PaidByAgency is the negation of PaidByParent. An empty PaidByParent defaults to True
        ' here, so such a record counts as not paid by the agency.
        Fields("PaidByAgency").Value = Not (Utilities.DefaultIfEmpty(Fields("PaidByParent").Value, True))

        ' Adds a trailing colon to a non-empty fee rate type, so "Daily" prints as "Daily:". An
        ' empty value prints as nothing.
        Fields("FeeRateType").Value = IIf(Utilities.DefaultIfEmpty(Fields("FeeRateType").Value, Nothing) Is Nothing, "", Fields("FeeRateType").Value + ":")

        ' The logo is decoded only when the Image field exists and is not null. Arrays of one byte
        ' or fewer are skipped. LogoImage is not cleared, so a record without an image keeps the
        ' last logo loaded.
        If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot DBNull.Value Then
            Dim byteArray As Byte() = CType(Fields("Image").Value, Byte())
            If byteArray.Length > 1 Then
                Dim im As System.Drawing.Image = System.Drawing.Image.FromStream(New IO.MemoryStream(byteArray))
                LogoImage.Image = im
            End If
        End If
    End Sub

    ''' <summary>
    ''' A null schedule detail ID means this child has no schedule row. In that case only the
    ''' no-detail text shows, and every schedule, rate, meal and hours control is hidden; otherwise
    ''' the reverse.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim blnVisible As Boolean = Not IsDBNull(txtScheduleDetailID.Value)
        txtNoDetail.Visible = Not blnVisible
        chkVariable.Visible = blnVisible
        chkSunday.Visible = blnVisible
        chkMonday.Visible = blnVisible
        chkTuesday.Visible = blnVisible
        chkWednesday.Visible = blnVisible
        chkThursday.Visible = blnVisible
        chkFriday.Visible = blnVisible
        chkSaturday.Visible = blnVisible
        txtStartTime.Visible = blnVisible
        txtStopTime.Visible = blnVisible
        txtDailyHours.Visible = blnVisible
        txtWeeklyHours.Visible = blnVisible
        chkEvening.Visible = blnVisible
        chkWeekend.Visible = blnVisible
        chkSpecialNeeds.Visible = blnVisible
        chkExceptionalNeeds.Visible = blnVisible
        chkSeverelyHandicapped.Visible = blnVisible
        txtRateType.Visible = blnVisible
        txtProgramCode.Visible = blnVisible
        txtFTRate.Visible = blnVisible
        txtPTRate.Visible = blnVisible
        txtFTCoPay.Visible = blnVisible
        txtPTCoPay.Visible = blnVisible
        chkRateBook.Visible = blnVisible
        chkBreakfast.Visible = blnVisible
        chkLunch.Visible = blnVisible
        chkSnack.Visible = blnVisible
        chkDinner.Visible = blnVisible
        txtTotalHours.Visible = blnVisible
    End Sub

    ' The fee boxes print in the child's header, before its detail: the family's fee type chooses them there.
    Private Sub FirstNameHeader_Fees(sender As Object, e As EventArgs) Handles FirstNameHeader.Format
        ' Fee type 0 shows both fee boxes, 1 shows only the full-time box, and any other value
        ' shows only the part-time box. A missing or null fee type leaves both boxes as the
        ' previous header set them.
        If Fields("FamilyFeeType") IsNot Nothing AndAlso Fields("FamilyFeeType").Value IsNot DBNull.Value Then
            If Fields("FamilyFeeType").Value = 0 Then
                txtFullTimeFee.Visible = True
                txtPartTimeFee.Visible = True
            ElseIf Fields("FamilyFeeType").Value = 1 Then
                txtFullTimeFee.Visible = True
                txtPartTimeFee.Visible = False
            Else
                txtFullTimeFee.Visible = False
                txtPartTimeFee.Visible = True

            End If

        End If
    End Sub

    Private Sub ProviderIDFooter_Format(sender As Object, e As EventArgs) Handles ProviderIDFooter.Format
        ' A registration-materials value of 0, or one that DefaultIfEmpty turns into 0, hides both
        ' paid-by checkboxes and their labels. Any other value shows all four.
        If Utilities.DefaultIfEmpty(txtRegistrationMaterials.Value, 0) = 0 Then
            lblPaidByAgency.Visible = False
            chkPaidByAgency.Visible = False
            lblPaidByParent.Visible = False
            chkPaidByParent.Visible = False
        Else
            lblPaidByAgency.Visible = True
            chkPaidByAgency.Visible = True
            lblPaidByParent.Visible = True
            chkPaidByParent.Visible = True
        End If

        ' A new text subreport and dataset are created at each provider footer. The procedure is
        ' called with @criAmendment set to False, and the subreport binds to the result table
        ' named "TableName".
        Dim params As System.Collections.Generic.List(Of System.Data.SqlClient.SqlParameter) = New System.Collections.Generic.List(Of System.Data.SqlClient.SqlParameter)
        params.Add(New System.Data.SqlClient.SqlParameter("@criAmendment", False))
        subText.Report = New CertificateReport_Text() With {
            .DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptCertificate_Text", params.ToArray()),
            .DataMember = "TableName"}
    End Sub


End Class
