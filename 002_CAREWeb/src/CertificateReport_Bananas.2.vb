' Prints a child care certificate or agreement as a section report. ReportStart reads the report
' parameters once to choose the title labels, barcode and stop-date visibility, and attaches a
' text subreport loaded from a stored procedure. DataInitialize registers calculated fields, which
' FetchData fills for each record from the raw columns: phone line, age, memo, address, paid-by
' flag, fee label and logo. The detail, schedule header and provider footer Format handlers then
' show or hide controls according to the current record's values and the parameters.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Data.SqlClient
Imports System.Drawing

Partial Public Class CertificateReport_Bananas
    Inherits SectionReport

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
    Private WithEvents lnStopDate As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line150 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents FeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label446 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBarcode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Hosts the text subreport that ReportStart builds and assigns.
    ''' </summary>
    Private WithEvents subText As GrapeCity.ActiveReports.SectionReportModel.SubReport

    ''' <summary>
    ''' Calculated fields must be registered here, before any FetchData, so that FetchData can
    ''' assign them by name for each record.
    ''' </summary>
    Private Sub CertificateReport_Bananas_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("AgencyPhoneExtension")
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("ChildAge")
        Me.Fields.Add("MemoOverRMR")
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("PaidByAgency")
        Me.Fields.Add("FeeRateType")
    End Sub

    ''' <summary>
    ''' Runs once per record and turns raw columns into display values held in the calculated
    ''' fields.
    ''' </summary>
    Private Sub CertificateReport_Bananas_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Dim PhoneNumber As String
        Dim Extension As String
        Dim FaxNumber As String

        ' Example: a formatted phone, extension "12" and a fax give "Phone: <phone> Ext. 12
        ' Fax: <fax>"; the Trim only changes the result when the trailing parts are empty, e.g.
        ' "Phone: " becomes "Phone:".
        PhoneNumber = "Phone: " & Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("AgencyPhone").Value, ""))
        Extension = Utilities.DefaultIfEmpty(Me.Fields("Extension").Value, "")
        FaxNumber = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("FaxNumber").Value, ""))

        ' The extension and fax are appended only when non-empty, so an agency without them prints
        ' just the phone.
        If Extension <> "" Then PhoneNumber = PhoneNumber & " Ext. " & Extension
        If FaxNumber <> "" Then PhoneNumber = PhoneNumber & "     Fax: " & FaxNumber
        Me.Fields("AgencyPhoneExtension").Value = Trim(PhoneNumber)

        Me.Fields("FamilyName").Value = Me.Fields("ParentName").Value
        Me.Fields("ChildName").Value = Me.Fields("ChildName").Value
        ' ChildAge is left blank when BirthDate is null.
        If Me.Fields("BirthDate").Value IsNot DBNull.Value Then Me.Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Me.Fields("BirthDate").Value)) Else Me.Fields("ChildAge").Value = ""
        ' Keeps only the first character of the rate type, so "Full" becomes "F" and null becomes
        ' "".
        Me.Fields("RateType").Value = Left(Utilities.DefaultIfEmpty(Me.Fields("RateType").Value, ""), 1)
        ' The fixed sentence always prints; the memo is added on a new line only when
        ' DefaultIfEmpty does not return Nothing for it.
        Me.Fields("MemoOverRMR").Value = "Rates are at or over the Market Rate Maximum." & IIf(Utilities.DefaultIfEmpty(Me.Fields("Memo").Value, Nothing) Is Nothing, "", vbCrLf & Me.Fields("Memo").Value)
        ' The two address lines and the city/state/zip text are joined with single spaces.
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value & " " & Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)
        ' The inverse of PaidByParent; a null PaidByParent defaults to True, so PaidByAgency
        ' becomes False.
        Me.Fields("PaidByAgency").Value = Not Utilities.DefaultIfEmpty(Me.Fields("PaidByParent").Value, True)
        ' Turns a fee rate type such as "Hourly" into the label "Hourly:"; empty or null gives "".
        Me.Fields("FeeRateType").Value = IIf(Utilities.DefaultIfEmpty(Me.Fields("FeeRateType").Value, Nothing) Is Nothing, "", Me.Fields("FeeRateType").Value + ":")

        'Assign Value to Image Control
        If Not Me.Fields("Image") Is Nothing Then
            ' The field must exist and hold a non-null value before it is read as a byte array.
            If Me.Fields("Image").Value IsNot DBNull.Value Then
                Dim myPic As Image
                Dim myArr As Byte() = Me.Fields("Image").Value
                ' Byte arrays of length 0 or 1 are skipped, which leaves the logo unchanged.
                If myArr.Length > 1 Then
                    ' Image.FromStream needs its stream to stay open for as long as the image is
                    ' used, so the memory stream is not disposed here.
                    myPic = Image.FromStream(New IO.MemoryStream(myArr))
                    LogoImage.Image = myPic
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs once before any data is fetched, so these visibility choices apply to the whole report.
    ''' </summary>
    Private Sub CertificateReport_Bananas_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The barcode parameter is applied only for format 1; for other formats the barcode keeps
        ' its design-time visibility.
        If CByte(Me.Parameters("_CertificateFormat").Value) = 1 Then
            txtBarcode.Visible = CBool(Me.Parameters("_CertificateBarcode").Value)
        End If

        ' The stop date's label, text box and line are hidden together so no empty slot remains.
        If CBool(Me.Parameters("_CertificateHideScheduleStop").Value) = True Then
            lblStopDate.Visible = False
            txtStopDate.Visible = False
            lnStopDate.Visible = False
        End If

        ' Exactly one set of three title labels is visible: value 1 selects the certificate
        ' labels, and any other value selects the agreement labels.
        If CByte(Me.Parameters("_ReportTitle").Value) = 1 Then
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

        ' The subreport's procedure always receives @criAmendment as False.
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@criAmendment", False))

        Dim rpt As New CertificateReport_Text
        ' DataMember must match the name of a table in the returned data, or the subreport gets no
        ' rows.
        rpt.DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptCertificate_Text", params.ToArray)
        rpt.DataMember = "TableName"
        ' Assigning the report to the SubReport control makes it render inside that control's
        ' section.
        subText.Report = rpt

    End Sub

    ''' <summary>
    ''' When the record has no schedule detail ID, only txtNoDetail shows; otherwise every listed
    ''' schedule control shows and txtNoDetail hides. A new schedule control added to the detail
    ''' must also be added here, or it will print on records without a schedule.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        'If no Schedule Record, don't show this detail section
        Dim sched = Not IsDBNull(txtScheduleDetailID.Value)
        txtNoDetail.Visible = Not sched
        chkVariable.Visible = sched
        chkSunday.Visible = sched
        chkMonday.Visible = sched
        chkTuesday.Visible = sched
        chkWednesday.Visible = sched
        chkThursday.Visible = sched
        chkFriday.Visible = sched
        chkSaturday.Visible = sched
        txtStartTime.Visible = sched
        txtStopTime.Visible = sched
        txtDailyHours.Visible = sched
        txtWeeklyHours.Visible = sched
        chkEvening.Visible = sched
        chkWeekend.Visible = sched
        chkSpecialNeeds.Visible = sched
        chkExceptionalNeeds.Visible = sched
        chkSeverelyHandicapped.Visible = sched
        txtRateType.Visible = sched
        txtProgramCode.Visible = sched
        txtFTRate.Visible = sched
        txtPTRate.Visible = sched
        txtFTCoPay.Visible = sched
        txtPTCoPay.Visible = sched
        chkRateBook.Visible = sched
        chkBreakfast.Visible = sched
        chkLunch.Visible = sched
        chkSnack.Visible = sched
        chkDinner.Visible = sched
        txtTotalHours.Visible = sched
    End Sub

    ' The fee boxes print in the schedule's header, before its detail: the family's fee type chooses them there.
    Private Sub ScheduleIDHeader_Format(sender As Object, e As EventArgs) Handles ScheduleIDHeader.Format
        ' Worked values: 0 shows both fee boxes, 1 shows only full-time, and any other value (e.g.
        ' 2) shows only part-time. A null fee type changes nothing, so the boxes keep whatever
        ' visibility was last set.
        If Me.Fields("FamilyFeeType").Value IsNot DBNull.Value Then
            If Me.Fields("FamilyFeeType").Value = 0 Then
                txtFullTimeFee.Visible = True
                txtPartTimeFee.Visible = True
            ElseIf Me.Fields("FamilyFeeType").Value = 1 Then
                txtFullTimeFee.Visible = True
                txtPartTimeFee.Visible = False
            Else
                txtFullTimeFee.Visible = False
                txtPartTimeFee.Visible = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' _RateExceedsRMR is tested first, so when both parameters are true only chkAboveRMR decides.
    ''' Each branch shows exactly one of txtMemo and txtMemoOverRMR.
    ''' </summary>
    Private Sub ProviderIDFooter_Format(sender As Object, e As EventArgs) Handles ProviderIDFooter.Format

        If CBool(Me.Parameters("_RateExceedsRMR").Value) Then
            ' A checked box replaces the plain memo with the over-maximum text built in FetchData.
            txtMemo.Visible = Not chkAboveRMR.Checked
            txtMemoOverRMR.Visible = chkAboveRMR.Checked
        ElseIf CBool(Me.Parameters("_NonZeroCoPay").Value) Then
            ' With _NonZeroCoPay the same swap follows chkNonZeroCoPay, so the over-maximum text
            ' can also appear here.
            txtMemo.Visible = Not chkNonZeroCoPay.Checked
            txtMemoOverRMR.Visible = chkNonZeroCoPay.Checked
        Else
            ' With neither parameter set, only the plain memo prints.
            txtMemo.Visible = True
            txtMemoOverRMR.Visible = False
        End If

        ' An empty or zero registration amount hides the paid-by controls; any other amount shows
        ' them.
        If Utilities.DefaultIfEmpty(txtRegistrationMaterials.Value, 0) = 0 Then
            ' All four paid-by controls are hidden or shown together, so a label never appears
            ' without its checkbox.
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
