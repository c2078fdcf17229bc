' Lays out a Spanish-language family certificate report and fills it record by record.
' DataInitialize registers calculated fields, and FetchData then fills them for each record from
' the bound fields: a phone with extension, formatted names, age, memo text, a one-line provider
' address, a paid-by flag and a fee label. FetchData also loads a logo from image bytes.
' ReportStart sets visibility once from report parameters, while the Detail, ProviderIDFooter and
' GroupFooter1 format handlers toggle controls per section and attach a stored-procedure-backed
' text subreport.
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing

Partial Public Class CertificateFamilyReport_Default_Windows_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' GroupFooter1_Format reads chkAboveRMR, chkNonZeroCoPay and txtRegistrationMaterials to
    ''' decide what to show, and it toggles the paid-by labels and checkboxes.
    ''' </summary>
    Dim WithEvents Line182 As Line
    Dim WithEvents txtRegistrationMaterials As TextBox
    Dim WithEvents lblPaidByAgency As Label
    Dim WithEvents lblPaidByParent As Label
    Dim WithEvents Label206 As Label
    Dim WithEvents Label213 As Label
    Dim WithEvents Label215 As Label
    Dim WithEvents Label216 As Label
    Dim WithEvents txtProviderType As TextBox
    Dim WithEvents Line220 As Line
    Dim WithEvents Line225 As Line
    Dim WithEvents Label229 As Label
    Dim WithEvents Label231 As Label
    Dim WithEvents Line241 As Line
    Dim WithEvents Label288 As Label
    Dim WithEvents txtFeeDate As TextBox
    Dim WithEvents Line290 As Line
    Dim WithEvents chkAboveRMR As CheckBox
    Dim WithEvents chkNonZeroCoPay As CheckBox
    Dim WithEvents chkEnrolled As CheckBox
    Dim WithEvents chkActual As CheckBox
    Dim WithEvents chkPaidByAgency As CheckBox
    Dim WithEvents chkPaidByParent As CheckBox
    Dim WithEvents chkSiblingDiscount As CheckBox
    Dim WithEvents Line2 As Line
    Dim WithEvents Line1 As Line
    Dim WithEvents Line4 As Line
    Dim WithEvents txtScheduleType As TextBox
    Dim WithEvents Line3 As Line
    Dim WithEvents Line322 As Line
    Dim WithEvents GroupID As GroupHeader
    Dim WithEvents GroupFooter1 As GroupFooter
    Dim WithEvents Line10 As Line
    Dim WithEvents Line5 As Line
    Dim WithEvents txtParentName As TextBox
    Dim WithEvents txtAddress1 As TextBox
    Dim WithEvents TextBox7 As TextBox
    ''' <summary>
    ''' Replaced with a new CertificateReport_Text in ReportStart and again on every
    ''' ProviderIDFooter format before being bound to subText.
    ''' </summary>
    Dim WithEvents certificateTextSubreport As GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Adds the calculated fields so that FetchData can assign their Value. Names read but not
    ''' added here, such as AgencyPhone or RateType, must already be fields of the data source.
    ''' </summary>
    Private Sub CertificateFamilyReport_Default_Windows_Spanish_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyPhoneExtension")
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("ChildAge")
        Fields.Add("MemoOverRMR")
        Fields.Add("ProviderAddress")
        Fields.Add("PaidByAgency")
        Fields.Add("FeeRateType")
    End Sub


    Private Sub CertificateFamilyReport_Default_Windows_Spanish_FetchData(ByVal sender As System.Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        Dim strPhone As String
        Dim strExtension As String
        ' Example: an AgencyPhone with Extension "12" becomes the formatted phone plus " Ext. 12".
        ' If the phone is empty, Trim leaves just "Ext. 12". An empty extension leaves the phone
        ' unchanged.
        strPhone = FixPhoneFormat(DefaultIfEmpty(Fields("AgencyPhone").Value, ""))
        strExtension = DefaultIfEmpty(Fields("Extension").Value, "")
        If Not strExtension = "" Then
            strPhone = strPhone + " Ext. " + strExtension
        End If
        Fields("AgencyPhoneExtension").Value = Trim(strPhone)

        Fields("FamilyName").Value = FixName(Fields("ParentFirstName").Value, Fields("ParentLastName").Value, 1)
        Fields("ChildName").Value = FixName(Fields("FirstName").Value, Fields("LastName").Value, 1)
        Fields("ChildAge").Value = CalculateAge(Fields("BirthDate").Value)
        ' Keeps only the first character, so "Full" becomes "F", and a value DefaultIfEmpty
        ' replaces with "" stays "".
        Fields("RateType").Value = Left(DefaultIfEmpty(Fields("RateType").Value, ""), 1)
        ' The fixed sentence is always present. Memo is appended on a new line only when
        ' DefaultIfEmpty does not return Nothing for it.
        Fields("MemoOverRMR").Value = "Rates are at or over the Market Rate Maximum." & IIf(DefaultIfEmpty(Fields("Memo").Value, Nothing) Is Nothing, "", vbCrLf & Fields("Memo").Value)
        ' Joins both address lines and the FixCityStateZip result with single spaces into one
        ' line.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
        ' The inverse of PaidByParent. When DefaultIfEmpty substitutes True for an empty
        ' PaidByParent, PaidByAgency is False.
        Fields("PaidByAgency").Value = Not (DefaultIfEmpty(Fields("PaidByParent").Value, True))
        ' Adds a trailing colon, so "X" becomes "X:". When DefaultIfEmpty returns Nothing, the
        ' label is empty.
        Fields("FeeRateType").Value = IIf(DefaultIfEmpty(Fields("FeeRateTypeSpanish").Value, Nothing) Is Nothing, "", Fields("FeeRateTypeSpanish").Value + ":")

        ' When the field is absent or DBNull, LogoImage is left as it was. Arrays of length 0 or 1
        ' are skipped by the next check. The MemoryStream stays open because Image.FromStream
        ' needs it for the image's lifetime.
        If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot DBNull.Value Then
            Dim MyImage As Image
            'Grab the bytes from the logo image field.
            Dim bytImageBytes() As Byte = Fields("Image").Value
            If bytImageBytes.Length > 1 Then
                'Create a memory stream and assign the image bytes.
                MyImage = Image.FromStream(New MemoryStream(bytImageBytes))

                LogoImage.Image = MyImage
            End If
        End If
    End Sub


    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' A DBNull schedule detail ID means the row has no schedule. In that case only txtNoDetail
        ' shows and every schedule control below is hidden. Otherwise the reverse holds.
        Dim bFieldsVisible As Boolean = Not IsDBNull(txtScheduleDetailID.Value)

        txtNoDetail.Visible = Not bFieldsVisible
        chkVariable.Visible = bFieldsVisible
        chkSunday.Visible = bFieldsVisible
        chkMonday.Visible = bFieldsVisible
        chkTuesday.Visible = bFieldsVisible
        chkWednesday.Visible = bFieldsVisible
        chkThursday.Visible = bFieldsVisible
        chkFriday.Visible = bFieldsVisible
        chkSaturday.Visible = bFieldsVisible
        txtStartTime.Visible = bFieldsVisible
        txtStopTime.Visible = bFieldsVisible
        txtDailyHours.Visible = bFieldsVisible
        txtWeeklyHours.Visible = bFieldsVisible
        chkEvening.Visible = bFieldsVisible
        chkWeekend.Visible = bFieldsVisible
        chkSpecialNeeds.Visible = bFieldsVisible
        chkExceptionalNeeds.Visible = bFieldsVisible
        chkSeverelyHandicapped.Visible = bFieldsVisible
        txtRateType.Visible = bFieldsVisible
        txtProgramCode.Visible = bFieldsVisible
        txtFTRate.Visible = bFieldsVisible
        txtPTRate.Visible = bFieldsVisible
        txtFTCoPay.Visible = bFieldsVisible
        txtPTCoPay.Visible = bFieldsVisible
        chkRateBook.Visible = bFieldsVisible
        chkBreakfast.Visible = bFieldsVisible
        chkLunch.Visible = bFieldsVisible
        chkSnack.Visible = bFieldsVisible
        chkDinner.Visible = bFieldsVisible
        txtTotalHours.Visible = bFieldsVisible
    End Sub

    Private Sub ProviderIDFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProviderIDFooter.Format
        ' A new subreport is built each time this footer formats, so each provider gets its own
        ' freshly queried text.
        certificateTextSubreport = New CertificateReport_Text()
        Dim params As New List(Of SqlClient.SqlParameter)

        ' srptCertificate_Text_Spanish is run with @criAmendment set to False. DataMember then
        ' picks the result table named "TableName" from the returned DataSet.
        params.Add(New SqlClient.SqlParameter("@criAmendment", False))
        certificateTextSubreport.DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptCertificate_Text_Spanish", params.ToArray())
        certificateTextSubreport.DataMember = "TableName"
        subText.Report = certificateTextSubreport

    End Sub

    Private Sub CCertificateFamilyReport_Default_Windows_Spanish_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Runs once before records are read, so the visibility set here applies to every page.
        certificateTextSubreport = New CertificateReport_Text()
        'Hide the program stop date if indicated.
        If Me.Parameters("_CertificateHideScheduleStop").Value Then
            lblStopDate.Visible = False
            txtStopDate.Visible = False
            lnStopDate.Visible = False
        End If

        'Turn some labels on or off depending on setting.
        If Convert.ToByte(Me.Parameters("_ReportTitle").Value) = 1 Then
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

    Private Sub GroupFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format
        ' _RateExceedsRMR takes precedence over _NonZeroCoPay. In either branch, the matching
        ' checkbox chooses the over-RMR memo in place of txtMemo. Example: with _RateExceedsRMR
        ' set and chkAboveRMR checked, only txtMemoOverRMR shows. With neither parameter set, only
        ' txtMemo shows.
        If Me.Parameters("_RateExceedsRMR").Value Then
            'Rates has been changed, and set over the Market Rate Maximum. Display the message.
            txtMemo.Visible = Not chkAboveRMR.Checked
            txtMemoOverRMR.Visible = chkAboveRMR.Checked
        ElseIf Me.Parameters("_NonZeroCoPay").Value Then
            txtMemo.Visible = Not chkNonZeroCoPay.Checked
            txtMemoOverRMR.Visible = chkNonZeroCoPay.Checked
        Else
            txtMemo.Visible = True
            txtMemoOverRMR.Visible = False
        End If

        ' A null or zero registration-materials value hides both paid-by pairs. Any other value
        ' shows them.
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
