' Builds a Spanish-language child care certificate or agreement as a section report.
' DataInitialize registers calculated fields, and FetchData fills them for each record from the
' raw data columns. ReportStart uses report parameters to set which controls show and binds the
' text subreport to a stored procedure result. The Format handlers of the detail, the schedule
' header and the provider footer then show or hide controls section by section. All handlers share
' the report's Fields and Parameters collections.
Imports System.IO
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CertificateReport_Bananas_Spanish
   Inherits SectionReport

#Region "Methods"

   ''' <summary>
   ''' These calculated fields must exist before FetchData assigns them. The other fields that
   ''' FetchData reads, such as AgencyPhone or BirthDate, come from the data source instead.
   ''' </summary>
   Private Sub CertificateReport_Bananas_Spanish_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
      Fields.Add("AgencyPhoneExtension")
      Fields.Add("FamilyName")
      Fields.Add("ChildName")
      Fields.Add("ChildAge")
      Fields.Add("MemoOverRMR")
      Fields.Add("ProviderAddress")
      Fields.Add("PaidByAgency")
      Fields.Add("FeeRateType")

   End Sub

   Private Sub CertificateReport_Bananas_Spanish_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

      Dim AgencyPhoneExtension As String

      ' The phone always carries the "Phone: " prefix. The extension and fax are added only when
      ' they are non-empty, so the order is phone, then " Ext. 12", then "     Fax: …".
      AgencyPhoneExtension = "Phone: " & Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, ""))
      Dim Extension As String = Utilities.DefaultIfEmpty(Fields("Extension").Value, "")
      Dim FaxNumber As String = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Fields("FaxNumber").Value, ""))

      If Extension <> "" Then AgencyPhoneExtension = AgencyPhoneExtension & " Ext. " & Extension
      If FaxNumber <> "" Then AgencyPhoneExtension = AgencyPhoneExtension & "     Fax: " & FaxNumber

      ' Trim strips spaces left at either end of the assembled text.
      Fields("AgencyPhoneExtension").Value = Trim(AgencyPhoneExtension)

      Fields("FamilyName").Value = Fields("ParentName").Value
      Fields("ChildName").Value = Fields("ChildName").Value

      ' ChildAge is left blank when BirthDate is null.
      If Fields("BirthDate").Value IsNot DBNull.Value Then Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Fields("BirthDate").Value)) Else Fields("ChildAge").Value = ""
      ' RateType keeps only its first character, so "Full" becomes "F". An empty or missing value
      ' yields "", because Left returns the whole string when it is shorter than one character.
      Fields("RateType").Value = Left(CStr(Utilities.DefaultIfEmpty(Fields("RateType").Value, "")), 1)

      ' The fixed notice always prints first. A non-empty Memo follows it on a new line, and an
      ' empty one adds nothing.
      Fields("MemoOverRMR").Value = "Cuotas están en o arriba del Máximo en el Cuotas Comerciales." & IIf(Utilities.DefaultIfEmpty(Fields("Memo").Value, Nothing) Is Nothing, "", vbCrLf & Fields("Memo").Value)

      ' The two address lines and the formatted city, state and zip are joined with single spaces
      ' into one line.
      Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
      ' PaidByAgency is the negation of PaidByParent. A missing PaidByParent defaults to True,
      ' which makes PaidByAgency False.
      Fields("PaidByAgency").Value = Not Utilities.DefaultIfEmpty(Fields("PaidByParent").Value, True)

      ' A non-empty fee rate type gets a trailing colon, so "Hourly" becomes "Hourly:". An empty
      ' one becomes "".
      Fields("FeeRateType").Value = IIf(Utilities.DefaultIfEmpty(Fields("FeeRateType").Value, Nothing) Is Nothing, "", Fields("FeeRateType").Value + ":")


      ' The logo is replaced only when the Image column exists and holds data. Otherwise LogoImage
      ' keeps whatever it had, including an image set by an earlier record.
      If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot DBNull.Value Then
         Dim ImageBytes As Byte()
         Dim CurrentImage As System.Drawing.Image

         ImageBytes = CType(Fields("Image").Value, Byte())

         ' A byte array of zero or one byte is skipped and never passed to Image.FromStream.
         If ImageBytes.Length > 1 Then
            CurrentImage = System.Drawing.Image.FromStream(New MemoryStream(ImageBytes))
            LogoImage.Image = CurrentImage
         End If

      End If
   End Sub

   Private Sub CertificateReport_Bananas_Spanish_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
      ' Barcode visibility is taken from its parameter only when the format parameter is 1. With
      ' any other format, txtBarcode keeps its designed visibility.
      If Convert.ToByte(Parameters("_CertificateFormat").Value) = 1 Then
         txtBarcode.Visible = Parameters("_CertificateBarcode").Value
      End If

      ' Hiding the stop date removes its label, its value and its line together, so no empty
      ' underline is left behind.
      If Parameters("_CertificateHideScheduleStop").Value Then
         lblStopDate.Visible = False
         txtStopDate.Visible = False
         lnStopDate.Visible = False
      End If

      ' Exactly one trio of title labels is shown: 1 selects the certificate wording, and any
      ' other value selects the agreement wording.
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

      ' The subreport's data is fetched once per run, when the report starts. The stored procedure
      ' is called with @criAmendment set to False, and the subreport reads the "TableName" table
      ' of the returned DataSet.
      Dim prm As New List(Of SqlClient.SqlParameter)
      prm.Add(New SqlClient.SqlParameter("@criAmendment", False))

      subText.Report = New CertificateReport_Text With {
         .DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptCertificate_Text", prm.ToArray),
         .DataMember = "TableName"
      }

   End Sub


   Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
      ' A null schedule detail ID means the schedule has no detail row. All schedule controls are
      ' then hidden and txtNoDetail is shown in their place.
      Dim DetailVisible As Boolean = Not IsDBNull(txtScheduleDetailID.Value)

      txtNoDetail.Visible = Not DetailVisible
      chkVariable.Visible = DetailVisible
      chkSunday.Visible = DetailVisible
      chkMonday.Visible = DetailVisible
      chkTuesday.Visible = DetailVisible
      chkWednesday.Visible = DetailVisible
      chkThursday.Visible = DetailVisible
      chkFriday.Visible = DetailVisible
      chkSaturday.Visible = DetailVisible
      txtStartTime.Visible = DetailVisible
      txtStopTime.Visible = DetailVisible
      txtDailyHours.Visible = DetailVisible
      txtWeeklyHours.Visible = DetailVisible
      chkEvening.Visible = DetailVisible
      chkWeekend.Visible = DetailVisible
      chkSpecialNeeds.Visible = DetailVisible
      chkExceptionalNeeds.Visible = DetailVisible
      chkSeverelyHandicapped.Visible = DetailVisible
      txtRateType.Visible = DetailVisible
      txtProgramCode.Visible = DetailVisible
      txtFTRate.Visible = DetailVisible
      txtPTRate.Visible = DetailVisible
      txtFTCoPay.Visible = DetailVisible
      txtPTCoPay.Visible = DetailVisible
      chkRateBook.Visible = DetailVisible
      chkBreakfast.Visible = DetailVisible
      chkLunch.Visible = DetailVisible
      chkSnack.Visible = DetailVisible
      chkDinner.Visible = DetailVisible
      txtTotalHours.Visible = DetailVisible
   End Sub

   ' The fee boxes print in the schedule's header, before its detail: the family's fee type chooses them there.
   Private Sub ScheduleIDHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ScheduleIDHeader.Format
      ' The fee type is mapped as follows: 0 shows both fees, 1 shows only the full-time fee, and
      ' any other value, such as 2, shows only the part-time fee.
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

   End Sub

   Private Sub ProviderIDFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ProviderIDFooter.Format
      ' _RateExceedsRMR takes precedence over _NonZeroCoPay. Whichever flag applies, its check box
      ' decides between the plain memo and the over-RMR memo built in FetchData. When neither flag
      ' is set, the plain memo always shows.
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

      ' A null or zero registration materials amount hides both paid-by labels and check boxes.
      ' Any other amount shows all four.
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
   End Sub

#End Region

#Region "Fields"

   'Inner subreports
   Private WithEvents subText As SubReport

   Private WithEvents Line144 As Line
   Private WithEvents Line145 As Line
   Private WithEvents Line146 As Line
   Private WithEvents Line147 As Line
   Private WithEvents Line148 As Line
   Private WithEvents Line149 As Line
   Private WithEvents lblCertificateNontransferrable As Label
   Private WithEvents txtSchedule As TextBox
   Private WithEvents lblScheduleID As Label
   Private WithEvents lnScheduleID As Line
   Private WithEvents txtFullTimeFee As TextBox
   Private WithEvents txtPartTimeFee As TextBox
   Private WithEvents Label452 As Label
   Private WithEvents Line453 As Line
   Private WithEvents Line454 As Line
   Private WithEvents Label449 As Label
   Private WithEvents Label451 As Label
   Private WithEvents lblAgreementRedeemable As Label
   Private WithEvents lblAgreementNontransferrable As Label
   Private WithEvents lnStopDate As Line
   Private WithEvents Line150 As Line
   Private WithEvents FeeRateType As Label
   Private WithEvents Line4 As Line
   Private WithEvents Line2 As Line
   Private WithEvents Line6 As Line
   Private WithEvents Line5 As Line
   Private WithEvents Line3 As Line
   Private WithEvents Line7 As Line
   ''' <summary>
   ''' LogoImage is filled in FetchData from the Image field's bytes.
   ''' </summary>
   Private WithEvents LogoImage As Picture
   Private WithEvents GroupHeader1 As GroupHeader
   Private WithEvents GroupFooter1 As GroupFooter
   Private WithEvents Label446 As Label
   ''' <summary>
   ''' txtBarcode's visibility is set in ReportStart, but only for certificate format 1.
   ''' </summary>
   Private WithEvents txtBarcode As TextBox
   Private WithEvents ReportInfo2 As ReportInfo
   Private WithEvents ReportInfo1 As ReportInfo
   Private WithEvents GroupHeader2 As GroupHeader
   Private WithEvents GroupFooter2 As GroupFooter

#End Region


End Class
