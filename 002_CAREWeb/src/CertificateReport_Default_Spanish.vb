' Builds the Spanish child-care certificate as an ActiveReports section report with one detail row
' per schedule line. DataInitialize registers calculated fields that FetchData then fills for each
' record from the raw query columns, and FetchData also loads the agency logo. ReportStart reads
' report parameters to choose which sections and title wording appear, and it binds the text
' subreport to a stored-procedure result. Detail_Format runs per row and shows schedule controls
' only when the row carries schedule detail, switching to a variable-hours box when VarHours is
' set.
Imports System.IO
Imports System.Drawing
Imports System.Data.SqlClient
Imports CAREData

Partial Public Class CertificateReport_Default_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Controls on the report surface; WithEvents lets event handlers bind to them, and the code
    ''' below toggles their Visible property or assigns their content.
    ''' </summary>
    Private WithEvents txtMemoOverRMR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line180 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line182 As GrapeCity.ActiveReports.SectionReportModel.Line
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

    ''' <summary>
    ''' Registers calculated fields so FetchData can write values into them. RateType is not added
    ''' here; FetchData overwrites that column in place.
    ''' </summary>
    Private Sub CertificateReport_Default_Spanish_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("AgencyPhoneExtension")
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("ChildAge")
        Me.Fields.Add("MemoOverRMR")
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("PaidByAgency")
        Me.Fields.Add("FeeRateType")
    End Sub

    Private Sub CertificateReport_Default_Spanish_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Formats the agency phone and appends the extension only when one exists. For example, an
        ' empty phone with extension "12" gives " Ext. 12", which the Trim below turns into "Ext.
        ' 12".
        Dim agencyPhone As String = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("AgencyPhone").Value, ""))
        Dim agencyPhoneExt As String = Utilities.DefaultIfEmpty(Me.Fields("Extension").Value, "")
        If agencyPhoneExt <> "" Then agencyPhone = agencyPhone & " Ext. " & agencyPhoneExt
        Me.Fields("AgencyPhoneExtension").Value = Trim(agencyPhone)
        Me.Fields("FamilyName").Value = Me.Fields("ParentName").Value
        Me.Fields("ChildAge").Value = Utilities.CalculateAge(Me.Fields("BirthDate").Value)
        ' Keeps only the first character of the rate type, so "Full" becomes "F" and a null or
        ' empty value becomes "".
        Me.Fields("RateType").Value = Strings.Left(Utilities.DefaultIfEmpty(Me.Fields("RateType").Value, ""), 1)
        ' Starts with a fixed Spanish sentence and adds the Memo on a new line only when Memo is
        ' not empty.
        Me.Fields("MemoOverRMR").Value = "Cuotas están en o arriba del Máximo en el Cuotas Comerciales." & IIf(Utilities.DefaultIfEmpty(Me.Fields("Memo").Value, Nothing) Is Nothing, "", vbNewLine & Me.Fields("Memo").Value)
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value & " " & Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)
        ' PaidByAgency is the inverse of PaidByParent. An empty PaidByParent defaults to True, so
        ' PaidByAgency becomes False.
        Me.Fields("PaidByAgency").Value = Not Utilities.DefaultIfEmpty(Me.Fields("PaidByParent").Value, True)
        ' Adds a trailing colon for use as a label, so "Hourly" becomes "Hourly:". An empty value
        ' stays "" and gets no stray colon.
        Me.Fields("FeeRateType").Value = IIf(Utilities.DefaultIfEmpty(Me.Fields("FeeRateType").Value, Nothing) Is Nothing, "", Me.Fields("FeeRateType").Value + ":")

        'set image
        If (Me.Fields("Image")) IsNot Nothing Then
            ' Skips DBNull logos. A byte array of one byte or less leaves LogoImage with whatever
            ' image it was designed with.
            If Me.Fields("Image").Value IsNot DBNull.Value Then
                Dim img As Image
                Dim paramImageData As Byte() = Me.Fields("Image").Value
                If paramImageData.Length > 1 Then
                    ' Decodes the stored bytes into an Image through an in-memory stream and
                    ' places it in the logo picture.
                    img = Image.FromStream(New MemoryStream(paramImageData))
                    Me.LogoImage.Image = img
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Applies parameter-driven layout once before any rows are formatted.
    ''' </summary>
    Private Sub CertificateReport_Default_Spanish_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        'hide non-extended/monthly parts if extended/monthly format
        Dim isExtendedMonthly As Boolean = Convert.ToByte(Me.Parameters("_CertificateFormat").Value) = 1
        ' The schedule ID controls appear only in the extended/monthly format, which is
        ' _CertificateFormat = 1.
        Me.txtSchedule.Visible = isExtendedMonthly
        Me.lblScheduleID.Visible = isExtendedMonthly
        Me.lnScheduleID.Visible = isExtendedMonthly
        If isExtendedMonthly Then
            ' The barcode parameter applies only in the extended/monthly format. Otherwise the
            ' barcode keeps its designed visibility.
            Me.txtBarcode.Visible = Me.Parameters("_CertificateBarcode").Value
        End If

        ' A true value hides the stop-date label, value and line. A false value leaves them as
        ' designed instead of forcing them visible.
        If Me.Parameters("_CertificateHideScheduleStop").Value Then
            Me.lblStopDate.Visible = False
            Me.txtStopDate.Visible = False
            Me.lnStopDate.Visible = False
        End If

        ' set title visibility
        If Convert.ToByte(Me.Parameters("_ReportTitle").Value) = 1 Then
            ' _ReportTitle = 1 shows the certificate wording and any other value shows the
            ' agreement wording. Each branch sets all six labels, so exactly one set of title
            ' labels is visible.
            Me.lblCertificate.Visible = True
            Me.lblCertificateNontransferrable.Visible = True
            Me.lblCertificateRedeemable.Visible = True
            Me.lblAgreement.Visible = False
            Me.lblAgreementNontransferrable.Visible = False
            Me.lblAgreementRedeemable.Visible = False
        Else
            Me.lblCertificate.Visible = False
            Me.lblCertificateNontransferrable.Visible = False
            Me.lblCertificateRedeemable.Visible = False
            Me.lblAgreement.Visible = True
            Me.lblAgreementNontransferrable.Visible = True
            Me.lblAgreementRedeemable.Visible = True
        End If

        ' set subreport
        Dim params As New List(Of SqlParameter)

        ' Requests the non-amendment text for the subreport.
        params.Add(New SqlParameter("@criAmendment", False))

        ' Builds the procedure name from the language parameter. For example, a _Language of
        ' "Spanish" calls srptCertificate_Text_Spanish. The returned DataSet is bound through its
        ' "TableName" table.
        Me.subText.Report = New CertificateReport_Text With {.DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptCertificate_Text_" & Me.Parameters("_Language").Value, params.ToArray), .DataMember = "TableName"}
    End Sub

    ''' <summary>
    ''' Runs for each detail row, after that row's fields are bound, so visibility is decided row by
    ''' row.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Show or hide individual schedule detail.
        Dim isScheduleDetail As Boolean = Not IsDBNull(txtScheduleDetailID.Value)
        Me.txtNoDetail.Visible = Not isScheduleDetail

        Me.chkVariable.Visible = isScheduleDetail
        Me.chkSunday.Visible = isScheduleDetail
        Me.chkMonday.Visible = isScheduleDetail
        Me.chkTuesday.Visible = isScheduleDetail
        Me.chkWednesday.Visible = isScheduleDetail
        Me.chkThursday.Visible = isScheduleDetail
        Me.chkFriday.Visible = isScheduleDetail
        Me.chkSaturday.Visible = isScheduleDetail
        ' The four time and hours boxes set here are set again by the VarHours block below. That
        ' block must stay after these lines, or their visibility would be undone.
        Me.txtStartTime.Visible = isScheduleDetail
        Me.txtStopTime.Visible = isScheduleDetail
        Me.txtDailyHours.Visible = isScheduleDetail
        Me.txtWeeklyHours.Visible = isScheduleDetail
        Me.chkEvening.Visible = isScheduleDetail
        Me.chkWeekend.Visible = isScheduleDetail
        Me.chkSpecialNeeds.Visible = isScheduleDetail
        Me.chkExceptionalNeeds.Visible = isScheduleDetail
        Me.chkSeverelyHandicapped.Visible = isScheduleDetail
        Me.txtRateType.Visible = isScheduleDetail
        Me.txtProgramCode.Visible = isScheduleDetail
        Me.txtFTRate.Visible = isScheduleDetail
        Me.txtPTRate.Visible = isScheduleDetail
        Me.txtFTCoPay.Visible = isScheduleDetail
        Me.txtPTCoPay.Visible = isScheduleDetail
        Me.chkRateBook.Visible = isScheduleDetail
        Me.chkBreakfast.Visible = isScheduleDetail
        Me.chkLunch.Visible = isScheduleDetail
        Me.chkSnack.Visible = isScheduleDetail
        Me.chkDinner.Visible = isScheduleDetail
        Me.txtTotalHours.Visible = isScheduleDetail

        ' Variable hours replace the fixed start time, stop time, daily hours and weekly hours
        ' with one text box. That box is shown whenever VarHours is non-empty, even when the row
        ' has no schedule detail.
        If Utilities.DefaultIfEmpty(Me.Fields("VarHours").Value, "") <> "" Then
            Me.txtStartTime.Visible = False
            Me.txtStopTime.Visible = False
            Me.txtDailyHours.Visible = False
            Me.txtWeeklyHours.Visible = False
            Me.txtvarHours.Visible = True
        Else
            ' Without variable hours, the fixed time boxes go back to following isScheduleDetail
            ' and the variable-hours box is hidden. This resets any state left by the previous
            ' row.
            Me.txtStartTime.Visible = isScheduleDetail
            Me.txtStopTime.Visible = isScheduleDetail
            Me.txtDailyHours.Visible = isScheduleDetail
            Me.txtWeeklyHours.Visible = isScheduleDetail
            Me.txtvarHours.Visible = False
        End If

    End Sub

End Class
