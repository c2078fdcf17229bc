' Fills and shows a Spanish-language child care certificate (or agreement) using an ActiveReports
' section report. DataInitialize registers extra unbound fields, and FetchData fills them for each
' record from the bound columns, so the fields must be added before FetchData writes them.
' ReportStart runs once before any data. It reads report parameters to set which certificate
' number, barcode, stop date and title labels show, and it binds the Spanish text subreport to a
' stored procedure result. Per record, the Detail and ProviderIDFooter Format handlers then show
' or hide controls based on the current values and the same parameters.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports GrapeCity.ActiveReports
Imports CAREData
Imports System.IO
Imports GrapeCity.ActiveReports.Document

Partial Public Class CertificateReport_Default_Windows_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Controls are declared WithEvents so that handlers in this class can attach to their events
    ''' through Handles clauses.
    ''' </summary>
    Private WithEvents txtRegistrationMaterials As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPaidByParent As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label206 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label213 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label215 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label216 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line220 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line225 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line241 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label288 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFeeDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line290 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtProviderTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkAboveRMR As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkNonZeroCoPay As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkEnrolled As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkActual As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkPaidByParent As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSiblingDiscount As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label446 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtBarcode As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents subText As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents txtvarHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Adds the unbound fields that FetchData computes, so layout controls can bind to them by
    ''' name. Without these Add calls, the assignments in FetchData to these field names would have
    ''' no field to write to.
    ''' </summary>
    Private Sub CertificateReport_Default_Windows_Spanish_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyPhoneExtension")

        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("ChildAge")
        Fields.Add("MemoOverRMR")
        Fields.Add("ProviderAddress")
        Fields.Add("PaidByAgency")
        Fields.Add("FeeRateType")
    End Sub

    Private Sub CertificateReport_Default_Windows_Spanish_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' Builds the agency phone line. For example, a phone of formatted text P and an extension
        ' of "12" gives "P Ext. 12". An empty extension leaves just P. Trim removes any spaces
        ' left at either end of the joined text.
        Dim agencyPhoneAndExtension As String = FixPhoneFormat(DefaultIfEmpty(Fields("AgencyPhone").Value, ""))
        Dim agencyPhoneExtension As String = DefaultIfEmpty(Fields("Extension").Value, "")

        If agencyPhoneExtension <> "" Then
            agencyPhoneAndExtension &= " Ext. " & agencyPhoneExtension
        End If

        Fields("AgencyPhoneExtension").Value = Trim(agencyPhoneAndExtension)

        Fields("FamilyName").Value = Fields("ParentName").Value
        ' Age is computed from BirthDate for each record, so it reflects the date the report runs.
        Fields("ChildAge").Value = CalculateAge(Fields("BirthDate").Value)
        ' Keeps only the first character of the rate type. For example, "Full" becomes "F", and an
        ' empty or missing value stays "".
        Fields("RateType").Value = Left(DefaultIfEmpty(Fields("RateType").Value, ""), 1)

        ' The over-RMR memo always starts with the fixed Spanish sentence. The record's own Memo
        ' is appended on a new line only when DefaultIfEmpty does not return Nothing for it.
        ' ProviderIDFooter_Format decides whether this text or the plain memo is shown.
        Fields("MemoOverRMR").Value = "Cuotas están en o arriba del Máximo en el Cuotas Comerciales." & IIf(DefaultIfEmpty(Fields("Memo").Value, Nothing) Is Nothing, "", vbCrLf & Fields("Memo").Value)

        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        ' PaidByAgency is the inverse of PaidByParent. A missing PaidByParent defaults to True, so
        ' PaidByAgency becomes False in that case.
        Fields("PaidByAgency").Value = Not (DefaultIfEmpty(Fields("PaidByParent").Value, True))

        ' Turns a non-empty fee rate type into a label with a colon, so "Hourly" becomes
        ' "Hourly:". Otherwise the field is set to "".
        Fields("FeeRateType").Value = IIf(DefaultIfEmpty(Fields("FeeRateType").Value, Nothing) Is Nothing, "", Fields("FeeRateType").Value + ":")
        ' The logo is loaded only when the Image field exists, is not DBNull and has more than one
        ' byte. It is decoded with Image.FromStream over a MemoryStream of those bytes. LogoImage
        ' is not cleared when a record has no image, so any logo already loaded stays in place.
        If Fields("Image") IsNot Nothing Then
            If Fields("Image").Value IsNot DBNull.Value Then

                Dim streamToPictureBox As System.Drawing.Image
                Dim bytesToStream As Byte()

                bytesToStream = Fields("Image").Value
                If bytesToStream.Length > 1 Then
                    streamToPictureBox = System.Drawing.Image.FromStream(New MemoryStream(bytesToStream))
                    LogoImage.Image = streamToPictureBox
                End If
            End If
        End If

    End Sub

    Private Sub CertificateReport_Default_Windows_Spanish_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' control elements of certificate number and barcode
        Dim showCertificateNumber As Boolean = Convert.ToByte(Parameters("_CertificateFormat").Value) = 1   ' 1 = Regulation, 2 = Letter  

        txtSchedule.Visible = showCertificateNumber
        lblScheduleID.Visible = showCertificateNumber
        lnScheduleID.Visible = showCertificateNumber
        ' Barcode visibility is set from _CertificateBarcode only when the certificate number is
        ' shown. Otherwise txtBarcode keeps its layout visibility.
        If showCertificateNumber Then
            txtBarcode.Visible = CType(Parameters("_CertificateBarcode").Value, Boolean)
        End If

        ' hide or show schedule stop date from the parameter passed
        If (CType(Parameters("_CertificateHideScheduleStop").Value, Boolean)) Then
            lblStopDate.Visible = False
            txtStopDate.Visible = False
            lnStopDate.Visible = False
        End If
        ' show certificate or agreement from parameter passed 
        If (Convert.ToByte(Parameters("_ReportTitle").Value) = 1) Then ' 1 = Certificate, 2 = Agreement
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

        ' Fills the text subreport from the srptCertificate_Text_Spanish procedure, called with
        ' @criAmendment set to False. DataMember "TableName" picks that named table out of the
        ' returned DataSet.
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@criAmendment", False))
        subText.Report = New CertificateReport_Text With {
                          .DataSource = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptCertificate_Text_Spanish", params.ToArray),
                           .DataMember = "TableName"
                          }
    End Sub

    ''' <summary>
    ''' Runs for each detail row. A DBNull schedule detail ID means there is no detail data for the
    ''' row, so every detail control is hidden and only the 'No Detail' line appears.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim allOtherDetailsEnabled As Boolean = Not IsDBNull(txtScheduleDetailID.Value)

        ' incase of errors in the database hide all detail information and only show a 'No Detail' line
        txtNoDetail.Visible = Not allOtherDetailsEnabled

        chkVariable.Visible = allOtherDetailsEnabled
        chkSunday.Visible = allOtherDetailsEnabled
        chkMonday.Visible = allOtherDetailsEnabled
        chkTuesday.Visible = allOtherDetailsEnabled
        chkWednesday.Visible = allOtherDetailsEnabled
        chkThursday.Visible = allOtherDetailsEnabled
        chkFriday.Visible = allOtherDetailsEnabled
        chkSaturday.Visible = allOtherDetailsEnabled
        txtStartTime.Visible = allOtherDetailsEnabled
        txtStopTime.Visible = allOtherDetailsEnabled
        txtDailyHours.Visible = allOtherDetailsEnabled
        txtWeeklyHours.Visible = allOtherDetailsEnabled
        chkEvening.Visible = allOtherDetailsEnabled
        chkWeekend.Visible = allOtherDetailsEnabled
        chkSpecialNeeds.Visible = allOtherDetailsEnabled
        chkExceptionalNeeds.Visible = allOtherDetailsEnabled
        chkSeverelyHandicapped.Visible = allOtherDetailsEnabled
        txtRateType.Visible = allOtherDetailsEnabled
        txtProgramCode.Visible = allOtherDetailsEnabled
        txtFTRate.Visible = allOtherDetailsEnabled
        txtPTRate.Visible = allOtherDetailsEnabled
        txtFTCoPay.Visible = allOtherDetailsEnabled
        txtPTCoPay.Visible = allOtherDetailsEnabled
        chkRateBook.Visible = allOtherDetailsEnabled
        chkBreakfast.Visible = allOtherDetailsEnabled
        chkLunch.Visible = allOtherDetailsEnabled
        chkSnack.Visible = allOtherDetailsEnabled
        chkDinner.Visible = allOtherDetailsEnabled
        txtTotalHours.Visible = allOtherDetailsEnabled

        ' Variable hours text takes the place of the start, stop, daily and weekly hour boxes, so
        ' the two sets never show together. This block runs after the one above and overrides its
        ' setting for those four boxes when variable hours are present.
        If DefaultIfEmpty(Fields("VarHours").Value, "") <> "" Then
            txtStartTime.Visible = False
            txtStopTime.Visible = False
            txtDailyHours.Visible = False
            txtWeeklyHours.Visible = False
            ' When VarHours has text, txtvarHours is shown even on a row where
            ' allOtherDetailsEnabled is False.
            txtvarHours.Visible = True
        Else
            txtStartTime.Visible = allOtherDetailsEnabled
            txtStopTime.Visible = allOtherDetailsEnabled
            txtDailyHours.Visible = allOtherDetailsEnabled
            txtWeeklyHours.Visible = allOtherDetailsEnabled
            txtvarHours.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Picks which memo appears in the provider footer, and in every branch exactly one of txtMemo
    ''' and txtMemoOverRMR is visible. _RateExceedsRMR is checked before _NonZeroCoPay, so when both
    ''' are set, only chkAboveRMR decides. When neither is set, the plain memo shows.
    ''' </summary>
    Private Sub ProviderIDFooter_Format(sender As Object, e As EventArgs) Handles ProviderIDFooter.Format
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

        'this part is used to turn off the registration fee checkbox if the registration fee is 0
        If DefaultIfEmpty(txtRegistrationMaterials.Value, 0) = 0 Then
            ' An empty registration fee counts as 0. These controls are shown again for any later
            ' provider group with a non-zero fee.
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

    ''' <summary>
    ''' Handles the schedule type group footer and header but changes nothing, so these sections
    ''' print as laid out.
    ''' </summary>
    Private Sub ScheduleTypeFooter_Format(sender As Object, e As EventArgs) Handles ScheduleTypeFooter.Format
    End Sub
    Private Sub ScheduleTypeHeader_Format(sender As Object, e As EventArgs) Handles ScheduleTypeHeader.Format
    End Sub
End Class
