' Lays out a child care certificate or agreement as an ActiveReports section report and fills the
' values it prints. DataInitialize registers calculated fields, and FetchData fills them for each
' record from raw columns such as ParentName, BirthDate, Memo and PaidByParent, and loads a logo
' from image bytes. ReportStart reads report parameters to show or hide the schedule, barcode,
' stop date and title labels, and binds a text subreport loaded by a stored procedure.
' Detail_Format runs for each detail row and switches the schedule controls between full schedule,
' variable hours and a no-detail message.
Imports CAREData

Partial Public Class CertificateReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line182 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label197 As GrapeCity.ActiveReports.SectionReportModel.Label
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
    Private WithEvents Line241 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label288 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFeeDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line290 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtProviderTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderPayeeNameLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkPaidByParent As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSiblingDiscount As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Set from the Image column's bytes in FetchData; a record without usable bytes leaves the
    ''' logo set by an earlier record in place.
    ''' </summary>
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtCreationDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCreationDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Hosts a CertificateReport_Text instance that ReportStart creates and binds to its own
    ''' dataset.
    ''' </summary>
    Private WithEvents subText As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label446 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' Its visibility is changed only when schedule printing is enabled; otherwise it keeps its
    ''' layout setting.
    ''' </summary>
    Private WithEvents txtBarcode As GrapeCity.ActiveReports.SectionReportModel.Barcode
    ''' <summary>
    ''' Shown in place of the start, stop, daily and weekly hour boxes when the row carries a
    ''' VarHours value.
    ''' </summary>
    Private WithEvents txtvarHours As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Registers the calculated fields that FetchData assigns on every record; each name here must
    ''' match a Fields(...) key used there.
    ''' </summary>
    Private Sub CertificateReport_Default_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyPhoneExtension")
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("ChildAge")
        Fields.Add("MemoOverRMR")
        Fields.Add("ProviderAddress")
        Fields.Add("PaidByAgency")
        Fields.Add("FamilyCityStateZip")
        Fields.Add("FeeRateType")
    End Sub

    Private Sub CertificateReport_Default_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Missing phone or extension values become empty strings. With extension "12" the result
        ' is the formatted phone plus " Ext. 12"; with no phone the Trim turns " Ext. 12" into
        ' "Ext. 12".
        Dim AgencyPhone As String = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, ""))
        Dim AgencyPhoneExtension As String = CStr(Utilities.DefaultIfEmpty(Fields("Extension").Value, ""))
        If AgencyPhoneExtension <> "" Then AgencyPhone = AgencyPhone & " Ext. " & AgencyPhoneExtension
        Fields("AgencyPhoneExtension").Value = Trim(AgencyPhone)

        Fields("FamilyName").Value = Fields("ParentName").Value
        Fields("ChildName").Value = Fields("ChildName").Value
        ' A DBNull birth date gives an empty age instead of a CDate failure.
        If Fields("BirthDate").Value IsNot DBNull.Value Then Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Fields("BirthDate").Value)) Else Fields("ChildAge").Value = ""
        ' Keeps only the first character, so "Full" becomes "F"; a missing rate type becomes an
        ' empty string.
        Fields("RateType").Value = Left(CStr(Utilities.DefaultIfEmpty(Fields("RateType").Value, "")), 1)
        ' The fixed market-rate sentence always prints; the Memo text is added on a new line only
        ' when Memo has a value.
        Fields("MemoOverRMR").Value = "Rates are at or over the Market Rate Maximum." & IIf(Utilities.DefaultIfEmpty(Fields("Memo").Value, Nothing) Is Nothing, "", vbNewLine & Fields("Memo").Value)
        ' Address lines and the city, state and zip text are joined with single spaces.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
        ' PaidByAgency is the inverse of PaidByParent; when PaidByParent is empty the default True
        ' makes PaidByAgency False.
        Fields("PaidByAgency").Value = Not Utilities.DefaultIfEmpty(Fields("PaidByParent").Value, True)
        Fields("FamilyCityStateZip").Value = Fields("ParentAddress").Value

        ' A value such as "Hourly" prints as "Hourly:"; a missing value prints as nothing, so no
        ' stray colon appears.
        Fields("FeeRateType").Value = IIf(Utilities.DefaultIfEmpty(Fields("FeeRateType").Value, Nothing) Is Nothing, "", Fields("FeeRateType").Value + ":")

        ' Both checks are needed before the byte cast: the field may not exist in the data, or its
        ' value may be DBNull.
        If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot DBNull.Value Then

            Dim img As System.Drawing.Image

            Dim b() As Byte = Fields("Image").Value
            ' Arrays of zero or one byte are skipped and never decoded as an image.
            If b.Length > 1 Then

                img = System.Drawing.Image.FromStream(New System.IO.MemoryStream(b))
                LogoImage.Image = img

            End If

        End If

    End Sub

    Private Sub CertificateReport_Default_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' A _CertificateFormat value of 1 turns on schedule printing; any other value hides the
        ' schedule ID text, label and line.
        Dim schedulePrintingEnabled = Convert.ToByte(Parameters!_CertificateFormat.Value) = 1
        txtSchedule.Visible = schedulePrintingEnabled
        lblScheduleID.Visible = schedulePrintingEnabled
        lnScheduleID.Visible = schedulePrintingEnabled
        ' Handle barcodes
        If schedulePrintingEnabled Then
            ' The barcode parameter matters only when schedule printing is on.
            txtBarcode.Visible = CBool(Parameters!_CertificateBarcode.Value)
        End If
        ' When this flag is false, the stop date controls keep their layout visibility.
        If CBool(Parameters!_CertificateHideScheduleStop.Value) Then
            lblStopDate.Visible = False
            txtStopDate.Visible = False
            lnStopDate.Visible = False
        End If

        ' A _ReportTitle value of 1 shows the certificate wording and any other value shows the
        ' agreement wording, so exactly one of the two label sets is visible.
        If Convert.ToByte(Parameters!_ReportTitle.Value) = 1 Then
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

        ' The text subreport is always loaded with @criAmendment set to False.
        Dim sqlparams As New List(Of System.Data.SqlClient.SqlParameter)

        sqlparams.Add(New System.Data.SqlClient.SqlParameter("@criAmendment", False))

        Dim subrec = New CertificateReport_Text
        Dim ds As DataSet = New DatabaseUtilities().ExecuteProcedureReturnDataSet("srptCertificate_Text", sqlparams.ToArray)
        subrec.DataSource = ds
        ' The DataMember must name a table in the returned dataset, or the subreport has no rows
        ' to bind.
        subrec.DataMember = "TableName"
        Me.subText.Report = subrec
    End Sub

    ''' <summary>
    ''' Runs for each detail row; a DBNull ScheduleDetailID shows the txtNoDetail message and hides
    ''' every schedule, rate, co-pay and meal control.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim hasScheduleDetailId = Not IsDBNull(txtScheduleDetailID.Value)
        txtNoDetail.Visible = Not hasScheduleDetailId
        chkVariable.Visible = hasScheduleDetailId
        chkSunday.Visible = hasScheduleDetailId
        chkMonday.Visible = hasScheduleDetailId
        chkTuesday.Visible = hasScheduleDetailId
        chkWednesday.Visible = hasScheduleDetailId
        chkThursday.Visible = hasScheduleDetailId
        chkFriday.Visible = hasScheduleDetailId
        chkSaturday.Visible = hasScheduleDetailId

        ' The four time fields set here are set again by the VarHours check below, which decides
        ' their final state.
        txtStartTime.Visible = hasScheduleDetailId
        txtStopTime.Visible = hasScheduleDetailId
        txtDailyHours.Visible = hasScheduleDetailId
        txtWeeklyHours.Visible = hasScheduleDetailId
        chkEvening.Visible = hasScheduleDetailId
        chkWeekend.Visible = hasScheduleDetailId
        chkSpecialNeeds.Visible = hasScheduleDetailId
        chkExceptionalNeeds.Visible = hasScheduleDetailId
        chkSeverelyHandicapped.Visible = hasScheduleDetailId
        txtRateType.Visible = hasScheduleDetailId
        txtProgramCode.Visible = hasScheduleDetailId
        txtFTRate.Visible = hasScheduleDetailId
        txtPTRate.Visible = hasScheduleDetailId
        txtFTCoPay.Visible = hasScheduleDetailId
        txtPTCoPay.Visible = hasScheduleDetailId
        chkRateBook.Visible = hasScheduleDetailId
        chkBreakfast.Visible = hasScheduleDetailId
        chkLunch.Visible = hasScheduleDetailId
        chkSnack.Visible = hasScheduleDetailId
        chkDinner.Visible = hasScheduleDetailId
        txtTotalHours.Visible = hasScheduleDetailId

        ' A non-empty VarHours hides the four time fields and shows txtvarHours, even when the row
        ' has no ScheduleDetailID.
        If (Utilities.DefaultIfEmpty(Fields("VarHours").Value, "") <> "") Then
            txtStartTime.Visible = False
            txtStopTime.Visible = False
            txtDailyHours.Visible = False
            txtWeeklyHours.Visible = False
            txtvarHours.Visible = True

        Else
            ' Without VarHours, the time fields follow the ScheduleDetailID check again and the
            ' variable hours box is hidden.
            txtStartTime.Visible = hasScheduleDetailId
            txtStopTime.Visible = hasScheduleDetailId
            txtDailyHours.Visible = hasScheduleDetailId
            txtWeeklyHours.Visible = hasScheduleDetailId
            txtvarHours.Visible = False
        End If

    End Sub

End Class
