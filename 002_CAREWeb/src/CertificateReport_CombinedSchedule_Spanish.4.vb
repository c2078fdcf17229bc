' Builds a Spanish-language certificate report for a combined care schedule on the ActiveReports
' section-report engine, adjusting query fields and control visibility as each section prints.
' DataInitialize registers calculated fields, FetchData fills them for each record from the source
' columns and loads an optional logo, and ReportStart reads the report parameters once to choose
' the title labels and attach a text subreport fed by a stored procedure. The Format handlers then
' run per section and decide which controls print from the current record's values and the
' parameters.
Imports System.Data.SqlClient
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CertificateReport_CombinedSchedule_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' ReportStart hides the stop-date text box, its label and lnStopDate together when the
    ''' schedule stop is to be hidden.
    ''' </summary>
    Private WithEvents txtStopDate As TextBox
    Private WithEvents lblStopDate As Label
    Private WithEvents lblCertificateRedeemable As Label
    Private WithEvents Line143 As Line
    Private WithEvents Line144 As Line
    Private WithEvents Line145 As Line
    Private WithEvents Line146 As Line
    Private WithEvents Line147 As Line
    Private WithEvents Line148 As Line
    Private WithEvents Line149 As Line
    Private WithEvents lblCertificateNontransferrable As Label
    Private WithEvents Label452 As Label
    Private WithEvents Line453 As Line
    Private WithEvents Line454 As Line
    Private WithEvents lnStopDate As Line
    Private WithEvents Line150 As Line
    Private WithEvents ChildIDFooter As GroupFooter
    Private WithEvents OverRMRHeader As GroupHeader
    Private WithEvents OverRMRFooter As GroupFooter
    ''' <summary>
    ''' OverRMRFooter_Format reads the Checked state of chkNonZeroCoPay and chkAboveRMR to decide
    ''' whether that footer prints.
    ''' </summary>
    Private WithEvents chkNonZeroCoPay As CheckBox
    Private WithEvents Label242 As Label
    Private WithEvents lblRMR As TextBox
    Private WithEvents chkAboveRMR As CheckBox
    Private WithEvents FeeRateType As Label

    Private WithEvents Line4 As Line
    Private WithEvents Line2 As Line
    Private WithEvents Line3 As Line
    Private WithEvents Line5 As Line
    Private WithEvents Line6 As Line
    Private WithEvents Line7 As Line
    ''' <summary>
    ''' Receives the picture decoded in FetchData; when a record carries no usable image bytes, it
    ''' is left unchanged.
    ''' </summary>
    Private WithEvents LogoImage As Picture

    Private Sub CertificateReport_CombinedSchedule_Spanish_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These are calculated fields rather than data-source columns, registered before the first
        ' FetchData so that handler can assign them for each record.
        Fields.Add("AgencyPhoneExtension")
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("ChildAge")
        Fields.Add("MemoOverRMR")
        Fields.Add("ProviderAddress")
        Fields.Add("PaidByAgency")
        Fields.Add("FeeRateType")

    End Sub

    Private Sub CertificateReport_CombinedSchedule_Spanish_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' A missing phone becomes an empty string before formatting; a non-empty extension is
        ' appended, e.g. extension "12" adds " Ext. 12", and Trim strips outer spaces from the
        ' combined text.
        Dim agencyPhone As String = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, ""))
        Dim agencyPhoneExtension As String = Utilities.DefaultIfEmpty(Fields("Extension").Value, "")
        If agencyPhoneExtension <> "" Then
            agencyPhone = agencyPhone & " Ext. " & agencyPhoneExtension
        End If
        Fields("AgencyPhoneExtension").Value = Trim(agencyPhone)
        Fields("FamilyName").Value = Fields("ParentName").Value
        Fields("ChildName").Value = Fields("ChildName").Value
        Fields("ChildAge").Value = Utilities.CalculateAge(Fields("BirthDate").Value)
        ' Only the first character of the rate type is kept; a missing value becomes an empty
        ' string.
        Fields("RateType").Value = Left(Utilities.DefaultIfEmpty(Fields("RateType").Value, ""), 1)

        Fields("MemoOverRMR").Value = "Cuotas están en o arriba del Máximo en el Cuotas Comerciales."

        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " &
                Fields("ProviderAddress2").Value & " " &
                Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        ' PaidByAgency is the inverse of PaidByParent, and a missing PaidByParent counts as True,
        ' so the agency box then reads False.
        Fields("PaidByAgency").Value = Not Utilities.DefaultIfEmpty(Fields("PaidByParent").Value, True)
        ' A present fee rate type gets a trailing colon for use as a caption, e.g. "Hourly"
        ' becomes "Hourly:"; an empty one prints nothing.
        Fields("FeeRateType").Value = IIf(Utilities.DefaultIfEmpty(Fields("FeeRateType").Value, Nothing) Is Nothing, "", Fields("FeeRateType").Value + ":")

        ' The logo is decoded only when the Image field exists and is not DBNull, and a byte array
        ' of length 1 or less is skipped.
        If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot DBNull.Value Then
            Dim ImgByte As Byte()
            Dim img As Image
            ImgByte = Fields("Image").Value
            If ImgByte.Length > 1 Then
                img = Image.FromStream(New System.IO.MemoryStream(ImgByte))
                LogoImage.Image = img
            End If
        End If
    End Sub

    Private Sub CertificateReport_CombinedSchedule_Spanish_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' When this parameter is False, the stop-date controls keep their designed visibility.
        If Parameters("_CertificateHideScheduleStop").Value Then
            lblStopDate.Visible = False
            txtStopDate.Visible = False
            lnStopDate.Visible = False
        End If

        ' A _ReportTitle of 1 shows the three certificate labels and hides the three agreement
        ' labels; any other value does the reverse, so exactly one set prints.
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

        ' Get the subreport text.
        Dim Params As New List(Of SqlParameter)
        ' The subreport gets a fresh CertificateReport_Text bound to the result of
        ' srptCertificate_Text_Spanish with @criAmendment set to False; DataMember then picks the
        ' table named "TableName" from the returned data set.
        Params.Add(New SqlParameter("@criAmendment", False))
        subText.Report = New CertificateReport_Text
        subText.Report.DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptCertificate_Text_Spanish", Params.ToArray)
        subText.Report.DataMember = "TableName"
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        'detail section is visible if there is detail

        Dim detailExists As Boolean

        ' A DBNull schedule detail ID marks a record without a schedule; txtNoDetail then prints
        ' in place of every schedule, rate and meal control below.
        detailExists = Not IsDBNull(txtScheduleDetailID.Value)

        txtNoDetail.Visible = Not detailExists

        chkVariable.Visible = detailExists
        chkSunday.Visible = detailExists
        chkMonday.Visible = detailExists
        chkTuesday.Visible = detailExists
        chkWednesday.Visible = detailExists
        chkThursday.Visible = detailExists
        chkFriday.Visible = detailExists
        chkSaturday.Visible = detailExists
        txtStartTime.Visible = detailExists
        txtStopTime.Visible = detailExists
        txtDailyHours.Visible = detailExists
        txtWeeklyHours.Visible = detailExists
        chkEvening.Visible = detailExists
        chkWeekend.Visible = detailExists
        chkSpecialNeeds.Visible = detailExists
        chkExceptionalNeeds.Visible = detailExists
        chkSeverelyHandicapped.Visible = detailExists
        txtRateType.Visible = detailExists
        txtProgramCode.Visible = detailExists
        txtFTRate.Visible = detailExists
        txtPTRate.Visible = detailExists
        txtFTCoPay.Visible = detailExists
        txtPTCoPay.Visible = detailExists
        chkRateBook.Visible = detailExists
        chkBreakfast.Visible = detailExists
        chkLunch.Visible = detailExists
        chkSnack.Visible = detailExists
        chkDinner.Visible = detailExists
        txtTotalHours.Visible = detailExists
    End Sub

    ' The fee boxes print in the child's header, before its detail: the family's fee type chooses them there.
    Private Sub ChildIDHeader_Format(sender As Object, e As EventArgs) Handles ChildIDHeader.Format
        ' A fee type of 0 shows both fees, 1 shows only the full-time fee, and any other value
        ' shows only the part-time fee.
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

    End Sub

    Private Sub ProviderIDFooter_Format(sender As Object, e As EventArgs) Handles ProviderIDFooter.Format

        ' A null or zero registration-materials value hides both payment choices with their
        ' labels; any other value shows all four.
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

    Private Sub OverRMRFooter_Format(sender As Object, e As EventArgs) Handles OverRMRFooter.Format
        ' _RateExceedsRMR takes precedence: when it is set, the footer prints only where
        ' chkAboveRMR is checked and _NonZeroCoPay is ignored; with neither parameter set the
        ' footer never prints.
        If Parameters("_RateExceedsRMR").Value Then
            OverRMRFooter.Visible = Me.chkAboveRMR.Checked
        ElseIf Parameters("_NonZeroCoPay").Value Then
            OverRMRFooter.Visible = Me.chkNonZeroCoPay.Checked
        Else
            OverRMRFooter.Visible = False
        End If
    End Sub

End Class
