' Builds a printed certificate or agreement amendment for a child-care schedule. At data
' initialization it registers calculated fields, and FetchData fills them for each record from the
' bound columns: phone text, age, address, memo and logo. ReportStart runs once and uses report
' parameters to choose between the certificate and agreement labels, show or hide the stop date
' and barcode, and attach a text subreport. The format handlers then show or hide controls for
' each detail row and each provider footer, based on the values already fetched.
Partial Public Class CertificateAmendmentReport_Bananas
  Inherits GrapeCity.ActiveReports.SectionReport

  Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents lblStopDate As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblCertificateRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line143 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line144 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line145 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line146 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line147 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line148 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line149 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents lblCertificateNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents txtSchedule As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents lblScheduleID As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lnScheduleID As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label452 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line453 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line454 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label449 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label451 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblAgreementRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblAgreementNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
  ''' <summary>
  ''' Hidden in ReportStart together with lblStopDate and txtStopDate, so the stop-date label, value
  ''' and underline disappear as one group.
  ''' </summary>
  Private WithEvents lnStopDate As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line150 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents FeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
  ''' <summary>
  ''' Filled in FetchData only when a record carries image bytes; otherwise it keeps whatever
  ''' picture it already holds.
  ''' </summary>
  Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture

  ''' <summary>
  ''' Registers the calculated fields before any data is read, so FetchData can assign values to
  ''' them for each record.
  ''' </summary>
  Private Sub CertificateAmendmentReport_Bananas_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
    Fields.Add("AgencyPhoneExtension")
    Fields.Add("FamilyName")
    Fields.Add("ChildName")
    Fields.Add("ChildAge")
    Fields.Add("MemoOverRMR")
    Fields.Add("ProviderAddress")
    Fields.Add("PaidByAgency")
    Fields.Add("FeeRateType")
  End Sub

  Private Sub CertificateAmendmentReport_Bananas_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
    ' The pieces are joined only when present. With extension "12" and a fax number, the result is
    ' "Phone: <phone> Ext. 12     Fax: <fax>". With neither, it is just "Phone: <phone>", and Trim
    ' removes any space left at the ends.
    Dim phoneExt As String = "Phone: " & FixPhoneFormat(DefaultIfEmpty(Fields("AgencyPhone").Value, ""))
    Dim ext As String = DefaultIfEmpty(Fields("Extension").Value, "")
    Dim fax As String = FixPhoneFormat(DefaultIfEmpty(Fields("FaxNumber").Value, ""))
    If ext <> "" Then
      phoneExt = phoneExt & " Ext. " & ext
    End If
    If fax <> "" Then
      phoneExt = phoneExt & "     Fax: " & fax
    End If
    Fields("AgencyPhoneExtension").Value = Trim(phoneExt)
    Fields("FamilyName").Value = Fields("ParentName").Value
    ' Rather than append the child's last name to every firstname on each entry, change the name.
    Fields("ChildName").Value = Fields("ChildName").Value
    ' Age is derived from the bound BirthDate column each time a record is fetched.
    Fields("ChildAge").Value = CalculateAge(Fields("BirthDate").Value)
    ' Keeps only the first character of the rate type, so "Full" becomes "F". An empty value
    ' becomes "".
    Fields("RateType").Value = Left(DefaultIfEmpty(Fields("RateType").Value, ""), 1)
    ' This field is used to hold the memo string.
    ' Because rates are no longer reviewed at the agency level but, instead, in the RevenueEstimation report, will simply display
    ' the rate exceed RMR memo plus whatever was in the memo field.
    Fields("MemoOverRMR").Value = "Rates are at or over the Market Rate Maximum." & IIf(DefaultIfEmpty(Fields("Memo").Value, Nothing) Is Nothing, "", vbNewLine & Fields("Memo").Value)
    ' The parts are joined with single spaces, so an empty second address line leaves a double
    ' space before the city.
    Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
    ' Inverts the parent flag. When PaidByParent is empty it defaults to True, so PaidByAgency
    ' becomes False.
    Fields("PaidByAgency").Value = Not DefaultIfEmpty(Fields("PaidByParent").Value, True)
    ' Adds a colon for use as a label, so "Weekly" becomes "Weekly:". An empty value gives "", so
    ' no stray colon prints.
    Fields("FeeRateType").Value = IIf(DefaultIfEmpty(Fields("FeeRateType").Value, Nothing) Is Nothing, "", Fields("FeeRateType").Value + ":")
    'Logo image
    If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot DBNull.Value Then
      Dim img As Drawing.Image
      Dim imgData As Byte() = Fields("Image").Value
      ' Arrays of zero or one byte are skipped, so no image decoding is tried on them.
      If imgData.Length > 1 Then
        img = Drawing.Image.FromStream(New IO.MemoryStream(imgData))
        LogoImage.Image = img
      End If
    End If
  End Sub

  Private Sub CertificateAmendmentReport_Bananas_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
    ' The barcode visibility follows _CertificateBarcode only when the format is 1. For any other
    ' format it is left as designed. Convert.ToByte throws if the value is not a number from 0 to
    ' 255.
    If Convert.ToByte(Parameters("_CertificateFormat").Value) = 1 Then
      txtBarcode.Visible = Parameters("_CertificateBarcode").Value
    End If
    If Parameters("_CertificateHideScheduleStop").Value Then
      lblStopDate.Visible = False
      txtStopDate.Visible = False
      lnStopDate.Visible = False
    End If

    ' A title of 1 shows the three certificate labels. Any other value shows the three agreement
    ' labels. Each branch sets all six labels, so exactly one set is visible.
    If Convert.ToByte(Parameters("_ReportTitle").Value) = 1 Then
      lblCertificate.Visible = True
      lblCertificateNontransferrable.Visible = True
      lblCertificateRedeemable.Visible = True
      lblAgreement.Visible = False
      lblAgreementNontransferrable.Visible = False
      lblAgreementRedeemable.Visible = False
    Else
      lblCertificate.Visible = False
      lblCertificateNontransferrable.Visible = False
      lblCertificateRedeemable.Visible = False
      lblAgreement.Visible = True
      lblAgreementNontransferrable.Visible = True
      lblAgreementRedeemable.Visible = True
    End If
    ' Set Setup_Text Report
    Dim params As New List(Of SqlClient.SqlParameter)()
    ' The stored procedure is called with the amendment flag set, so the subreport gets its own
    ' dataset instead of sharing this report's data.
    params.Add(New SqlClient.SqlParameter("@criAmendment", True))
    subText.Report = New CertificateAmendmentReport_Text() With {
      .DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptCertificate_Text", params.ToArray),
      .DataMember = "TableName"}
  End Sub

  Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
    ' A row with no schedule detail ID shows only the txtNoDetail message. Every schedule, rate
    ' and meal control below is hidden for that row.
    Dim showDetail As Boolean = Not IsDBNull(txtScheduleDetailID.Value)

    txtNoDetail.Visible = Not showDetail

    chkVariable.Visible = showDetail
    chkSunday.Visible = showDetail
    chkMonday.Visible = showDetail
    chkTuesday.Visible = showDetail
    chkWednesday.Visible = showDetail
    chkThursday.Visible = showDetail
    chkFriday.Visible = showDetail
    chkSaturday.Visible = showDetail
    txtStartTime.Visible = showDetail
    txtStopTime.Visible = showDetail
    txtDailyHours.Visible = showDetail
    txtWeeklyHours.Visible = showDetail
    chkEvening.Visible = showDetail
    chkWeekend.Visible = showDetail
    chkSpecialNeeds.Visible = showDetail
    chkExceptionalNeeds.Visible = showDetail
    chkSeverelyHandicapped.Visible = showDetail
    txtRateType.Visible = showDetail
    txtProgramCode.Visible = showDetail
    txtFTRate.Visible = showDetail
    txtPTRate.Visible = showDetail
    txtFTCoPay.Visible = showDetail
    txtPTCoPay.Visible = showDetail
    chkRateBook.Visible = showDetail
    chkBreakfast.Visible = showDetail
    chkLunch.Visible = showDetail
    chkSnack.Visible = showDetail
    chkDinner.Visible = showDetail
    txtTotalHours.Visible = showDetail
  End Sub

  Private Sub ProviderIDFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProviderIDFooter.Format
    ' _RateExceedsRMR takes priority over _NonZeroCoPay. In every branch exactly one of txtMemo
    ' and txtMemoOverRMR is visible. The over-RMR memo is shown only when the matching checkbox in
    ' the footer is checked.
    If Parameters("_RateExceedsRMR").Value Then
      txtMemo.Visible = Not chkAboveRMR.Checked
      txtMemoOverRMR.Visible = chkAboveRMR.Checked
    ElseIf Parameters("_NonZeroCoPay").Value Then
      txtMemo.Visible = Not chkNonZeroCoPay.Checked
      txtMemoOverRMR.Visible = chkNonZeroCoPay.Checked
    Else
      txtMemo.Visible = True
      txtMemoOverRMR.Visible = False
    End If

    ' When the registration materials amount is empty or zero, the four paid-by label and checkbox
    ' controls are hidden. Any other value shows all four.
    If DefaultIfEmpty(txtRegistrationMaterials.Value, 0) = 0 Then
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
  End Sub

End Class
