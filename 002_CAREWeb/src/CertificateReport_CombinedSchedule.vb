' Prints a child-care certificate or agreement with each child's schedule, grouped by provider and
' child. DataInitialize declares calculated fields, and FetchData fills them for every row from
' the source columns and loads an optional logo. ReportStart runs once before any data: it reads
' report parameters to pick the title labels and hide the stop date, and it binds a text subreport
' to the results of a stored procedure. The Format handlers then show or hide controls in each
' section, using the current field values, checkbox states or parameters. Fields must be declared
' in DataInitialize before FetchData writes to them.
Partial Public Class CertificateReport_CombinedSchedule
    Inherits GrapeCity.ActiveReports.SectionReport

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
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents OverRMRHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents OverRMRFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblRMR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkAboveRMR As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkNonZeroCoPay As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents chkEnrolled As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkActual As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents FeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture


    ''' <summary>
    ''' These fields are not in the data source. FetchData assigns them for each row, so they must
    ''' exist before the first row is fetched.
    ''' </summary>
    Private Sub CertificateReport_CombinedSchedule_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyPhoneExtension")
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("ChildAge")
        Fields.Add("MemoOverRMR")
        Fields.Add("ProviderAddress")
        Fields.Add("PaidByAgency")
        Fields.Add("FeeRateType")
    End Sub

    Private Sub CertificateReport_CombinedSchedule_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' The phone gets " Ext. " and the extension only when an extension is present. For
        ' example, extension "12" gives "<phone> Ext. 12". Trim removes stray spaces, such as when
        ' the phone itself is empty.
        Dim phone As String = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, ""))
        Dim extension As String = CStr(Utilities.DefaultIfEmpty(Fields("Extension").Value, ""))
        If extension <> "" Then
            phone &= " Ext. " & extension
        End If
        Fields("AgencyPhoneExtension").Value = Trim(phone)
        Fields("FamilyName").Value = Fields("ParentName").Value

        Fields("ChildName").Value = Fields("ChildName").Value
        ' ChildAge is left blank when BirthDate is null.
        If Fields("BirthDate").Value IsNot DBNull.Value Then Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Fields("BirthDate").Value)) Else Fields("ChildAge").Value = ""
        ' Keeps only the first character of the rate type, so "Hourly" becomes "H". A null or
        ' empty value becomes "", because Left of an empty string returns "".
        Fields("RateType").Value = Left(CStr(Utilities.DefaultIfEmpty(Fields("RateType").Value, "")), 1)
        ' Joins the two address lines and the formatted city, state and zip with single spaces
        ' into one printable field.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " &
            Fields("ProviderAddress2").Value & " " &
            Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        ' The agency flag is the inverse of PaidByParent. A missing PaidByParent defaults to True,
        ' so PaidByAgency becomes False.
        Fields("PaidByAgency").Value = Not Utilities.DefaultIfEmpty(Fields("PaidByParent").Value, True)
        ' A present fee rate type gets a trailing colon for use as a caption, so "Full-time"
        ' becomes "Full-time:". A missing one prints as "".
        Fields("FeeRateType").Value = IIf(Utilities.DefaultIfEmpty(Fields("FeeRateType").Value, Nothing) Is Nothing, "", Fields("FeeRateType").Value + ":")

        ' AndAlso checks that the field exists before its Value is read. When there is no usable
        ' image, LogoImage keeps whatever image it already had.
        If Not Fields("Image") Is Nothing AndAlso Fields("Image").Value IsNot DBNull.Value Then
            Dim pictureData As Byte() = DirectCast(Fields("Image").Value, Byte())
            Dim logo As System.Drawing.Image
            ' Arrays of zero or one byte are skipped rather than passed to Image.FromStream.
            If pictureData.Length > 1 Then

                logo = System.Drawing.Image.FromStream(New System.IO.MemoryStream(pictureData))
                Me.LogoImage.Image = logo
            End If

        End If
    End Sub

    Private Sub CertificateReport_CombinedSchedule_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' When this parameter is True, the stop-date label, text box and line are hidden.
        ' Otherwise they keep their designed visibility.
        If Parameters("_CertificateHideScheduleStop").Value = True Then
            lblStopDate.Visible = False
            txtStopDate.Visible = False
            lnStopDate.Visible = False
        End If

        ' A title value of 1 shows the certificate labels and any other value shows the agreement
        ' labels, so exactly one set appears. A value that Convert.ToByte cannot convert raises an
        ' exception.
        If (Convert.ToByte(Parameters("_ReportTitle").Value) = 1) Then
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

        Dim ds As DataSet
        Dim paramList As New List(Of SqlClient.SqlParameter)

        paramList.Add(New SqlClient.SqlParameter("@criAmendment", False))
        ' The subreport text comes from srptCertificate_Text, which is called with @criAmendment
        ' set to False.
        ds = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptCertificate_Text", paramList.ToArray)

        ' A new CertificateReport_Text instance is created on each run and bound to the returned
        ' DataSet through the "TableName" member.
        subText.Report = New CertificateReport_Text
        subText.Report.DataSource = ds
        subText.Report.DataMember = "TableName"
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' This block of code sets the properties of the 
        ' controls according to their values
        Dim noDetail As Boolean = Not IsDBNull(txtScheduleDetailID.Value)
        ' Despite its name, noDetail is True when a schedule detail ID exists. In that case every
        ' schedule control is shown and txtNoDetail is hidden. A null ID shows only txtNoDetail.
        txtNoDetail.Visible = Not noDetail
        chkVariable.Visible = noDetail
        chkSunday.Visible = noDetail
        chkMonday.Visible = noDetail
        chkTuesday.Visible = noDetail
        chkWednesday.Visible = noDetail
        chkThursday.Visible = noDetail
        chkFriday.Visible = noDetail
        chkSaturday.Visible = noDetail
        txtStartTime.Visible = noDetail
        txtStopTime.Visible = noDetail
        txtDailyHours.Visible = noDetail
        txtWeeklyHours.Visible = noDetail
        chkEvening.Visible = noDetail
        chkWeekend.Visible = noDetail
        chkSpecialNeeds.Visible = noDetail
        chkExceptionalNeeds.Visible = noDetail
        chkSeverelyHandicapped.Visible = noDetail
        txtRateType.Visible = noDetail
        txtProgramCode.Visible = noDetail
        txtFTRate.Visible = noDetail
        txtPTRate.Visible = noDetail
        txtFTCoPay.Visible = noDetail
        txtPTCoPay.Visible = noDetail
        chkRateBook.Visible = noDetail
        chkBreakfast.Visible = noDetail
        chkLunch.Visible = noDetail
        chkSnack.Visible = noDetail
        chkDinner.Visible = noDetail
        txtTotalHours.Visible = noDetail
    End Sub

    ' The fee boxes print in the child's header, before its detail: the family's fee type chooses them there.
    Private Sub ChildIDHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChildIDHeader.Format
        ' Any value other than 0 or 1, such as 2, falls to the last branch and shows only the
        ' part-time fee.
        If Fields("FamilyFeeType").Value = 0 Then 'Both
            txtFullTimeFee.Visible = True
            txtPartTimeFee.Visible = True
        ElseIf Fields("FamilyFeeType").Value = 1 Then 'Full-time only
            txtFullTimeFee.Visible = True
            txtPartTimeFee.Visible = False
        Else
            txtFullTimeFee.Visible = False
            txtPartTimeFee.Visible = True
        End If
    End Sub

    Private Sub ProviderIDFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProviderIDFooter.Format
        ' An empty or zero registration-materials amount hides all four paid-by controls, while a
        ' value such as 25 shows them. Both branches set all four controls, so a hidden footer
        ' does not carry over to the next provider.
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

    Private Sub OverRMRFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles OverRMRFooter.Format
        ' The rate-exceeds parameter is checked first, so when both parameters are True only
        ' chkAboveRMR decides. With neither parameter set, the footer is always hidden.
        If Parameters("_RateExceedsRMR").Value Then
            Me.OverRMRFooter.Visible = chkAboveRMR.Checked
        ElseIf Parameters("_NonZeroCoPay").Value Then
            Me.OverRMRFooter.Visible = chkNonZeroCoPay.Checked
        Else
            Me.OverRMRFooter.Visible = False
        End If
    End Sub
End Class
