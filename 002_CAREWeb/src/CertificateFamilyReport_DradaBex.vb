' Prints a family certificate or agreement as a section report. DataInitialize adds four
' calculated fields, and FetchData fills them for each record from the raw fields: the phone with
' its extension, the child's age, the over-rate memo and a one-line provider address. FetchData
' also decodes a logo from image bytes. ReportStart reads the report parameters once to set the
' schedule, stop-date and title controls. The two Format handlers then show or hide controls per
' section from the current values.
Imports GrapeCity.ActiveReports
Imports System.Drawing

Partial Public Class CertificateFamilyReport_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label358 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label359 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label368 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label322 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderPayeeName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMemoOverRMR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label175 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line180 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line182 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label206 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label213 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label215 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label216 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line220 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line241 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtProviderTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderPayeeNameLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkAboveRMR As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkNonZeroCoPay As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSiblingDiscount As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label197 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRegistrationMaterials As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPaidByParent As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line225 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label288 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFeeDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line290 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents chkPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkPaidByParent As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents subText As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents FeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Gets the decoded logo in FetchData. A record without usable image bytes does not clear it,
    ''' so a logo set for an earlier record stays in place.
    ''' </summary>
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture

    ''' <summary>
    ''' Adds the calculated fields that FetchData writes. They must exist before any record is
    ''' fetched, because FetchData assigns to them by name.
    ''' </summary>
    Private Sub CertificateFamilyReport_DradaBex_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyPhoneExtension")
        Fields.Add("ChildAge")
        Fields.Add("MemoOverRMR")
        Fields.Add("ProviderAddress")
    End Sub

    Private Sub CertificateFamilyReport_DradaBex_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Dim Phone As String
        Dim Extension As String

        ' A missing or empty phone is turned into an empty string before it is formatted.
        Phone = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, ""))
        Extension = Utilities.DefaultIfEmpty(Fields("Extension").Value, "")

        ' The extension is appended only when it is not empty. For example, "12" adds " Ext. 12"
        ' after the formatted phone.
        If Extension <> "" Then
            Phone = Phone & " Ext. " & Extension
        End If

        ' Trim drops the padding when the phone part is empty. " Ext. 12" becomes "Ext. 12".
        Fields("AgencyPhoneExtension").Value = Trim(Phone)
        ' A DBNull birth date gives an empty age string instead of being passed to CalculateAge.
        If Fields("BirthDate").Value IsNot DBNull.Value Then Fields("ChildAge").Value = Utilities.CalculateAge(Fields("BirthDate").Value) Else Fields("ChildAge").Value = ""

        ' The fixed sentence always comes first. A non-empty Memo follows it on a new line;
        ' otherwise the field holds the sentence alone.
        Fields("MemoOverRMR").Value = "Rates are at or over the Market Rate Maximum." & IIf(Utilities.DefaultIfEmpty(Fields("Memo").Value, Nothing) Is Nothing, "", vbCrLf & Fields("Memo").Value)
        ' Joins street lines and city/state/zip with single spaces. An empty second address line
        ' therefore leaves two spaces in a row, as in "12 Main St  " followed by the city line.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        ' Checks that the field exists and is not DBNull before its value is treated as a byte
        ' array.
        If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot DBNull.Value Then
            Dim img As Image
            Dim byteArray() As Byte = Fields("Image").Value
            ' Arrays of zero or one byte are skipped, and the logo is left as it was.
            If byteArray.Length > 1 Then
                img = Image.FromStream(New IO.MemoryStream(byteArray))
                LogoImage.Image = img
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs once before any data is read. The visibility set here holds for the whole report unless
    ''' a later handler changes it.
    ''' </summary>
    Private Sub CertificateFamilyReport_DradaBex_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The schedule controls are shown only when _CertificateFormat converts to the byte 1.
        ' Convert.ToByte throws on text that is not numeric or on values outside 0 to 255.
        Dim bScheduleVisible As Boolean = Convert.ToByte(Parameters("_CertificateFormat").Value) = 1

        txtSchedule.Visible = bScheduleVisible
        lblScheduleID.Visible = bScheduleVisible
        lnScheduleID.Visible = bScheduleVisible

        ' This only hides the stop-date controls. When the parameter is false, the designed
        ' visibility of these controls is left unchanged.
        If CBool(Parameters("_CertificateHideScheduleStop").Value) Then
            lblStopDate.Visible = False
            txtStopDate.Visible = False
            lnStopDate.Visible = False
        End If

        ' A title value of 1 selects the certificate wording, and any other value selects the
        ' agreement wording. Each branch sets all six labels, so exactly one set of wording is
        ' shown.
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
    End Sub

    ''' <summary>
    ''' Runs before each detail record is rendered. A blank txtRegularVacationID shows the no-detail
    ''' text and hides every regular and vacation schedule box. Any value does the reverse. Setting
    ''' both states in each branch keeps one record's visibility from carrying over to the next.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If Utilities.DefaultIfEmpty(Me.txtRegularVacationID.Value, Nothing) Is Nothing Then
            txtNoDetail.Visible = True
            txtRegFullTimeCoPay.Visible = False
            txtRegFullTimeRate.Visible = False
            txtRegPartTimeCoPay.Visible = False
            txtRegPartTimeRate.Visible = False
            txtRegPayActualEnrolled.Visible = False
            txtRegularHours.Visible = False
            txtRegularStartTime.Visible = False
            txtRegularStop.Visible = False
            txtRegVariable.Visible = False
            txtREgRateType.Visible = False
            txtREgWeekDay.Visible = False
            txtVacationHours.Visible = False
            txtVacationRateType.Visible = False
            txtVacationStartTime.Visible = False
            txtVacationStop.Visible = False
            txtVacationWeekDay.Visible = False
            txtVacFullTimeCoPay.Visible = False
            txtVacFullTimeRate.Visible = False
            txtVacPartTimeCoPay.Visible = False
            txtVacPartTimeRate.Visible = False
            txtVacPayActualEnrolled.Visible = False
            txtVacVariable.Visible = False
        Else
            txtNoDetail.Visible = False
            txtRegFullTimeCoPay.Visible = True
            txtRegFullTimeRate.Visible = True
            txtRegPartTimeCoPay.Visible = True
            txtRegPartTimeRate.Visible = True
            txtRegPayActualEnrolled.Visible = True
            txtRegularHours.Visible = True
            txtRegularStartTime.Visible = True
            txtRegularStop.Visible = True
            txtRegVariable.Visible = True
            txtREgRateType.Visible = True
            txtREgWeekDay.Visible = True
            txtVacationHours.Visible = True
            txtVacationRateType.Visible = True
            txtVacationStartTime.Visible = True
            txtVacationStop.Visible = True
            txtVacationWeekDay.Visible = True
            txtVacFullTimeCoPay.Visible = True
            txtVacFullTimeRate.Visible = True
            txtVacPartTimeCoPay.Visible = True
            txtVacPartTimeRate.Visible = True
            txtVacPayActualEnrolled.Visible = True
            txtVacVariable.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Runs each time the program-name group header is formatted. FamilyFeeType 0 shows both fees,
    ''' 1 shows only the full-time fee, and any other value, such as 2, shows only the part-time
    ''' fee.
    ''' </summary>
    Private Sub ProgramNameHeader_Format(sender As Object, e As EventArgs) Handles ProgramNameHeader.Format
        ' Don't show the fees that don't match the selection
        If Me.Fields("FamilyFeeType").Value = 0 Then
            Me.txtFullTimeFee.Visible = True
            Me.txtPartTimeFee.Visible = True
        ElseIf Me.Fields("FamilyFeeType").Value = 1 Then
            Me.txtFullTimeFee.Visible = True
            Me.txtPartTimeFee.Visible = False
        Else
            Me.txtFullTimeFee.Visible = False
            Me.txtPartTimeFee.Visible = True
        End If

    End Sub


End Class
