' Builds a Spanish certificate amendment report on an ActiveReports section report, turning raw
' record fields into display fields and toggling controls by report parameters and record values.
' DataInitialize registers the calculated fields that FetchData then fills for each record, so
' those fields must exist before any record is fetched. ReportStart runs once before data flows:
' it applies the user's display choices and binds the text subreport to its own stored-procedure
' result. The two Format handlers run per section instance and only switch visibility, based on
' the values bound to controls in that instance.
Imports GrapeCity.ActiveReports
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class CertificateAmendmentReport_Bananas_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents txtStartDate As SectionReportModel.TextBox
    Private WithEvents txtStopDate As SectionReportModel.TextBox
    Private WithEvents lblStopDate As SectionReportModel.Label
    Private WithEvents lblCertificateRedeemable As SectionReportModel.Label
    Private WithEvents Line143 As SectionReportModel.Line
    Private WithEvents Line144 As SectionReportModel.Line
    Private WithEvents Line145 As SectionReportModel.Line
    Private WithEvents Line146 As SectionReportModel.Line
    Private WithEvents Line147 As SectionReportModel.Line
    Private WithEvents Line148 As SectionReportModel.Line
    Private WithEvents Line149 As SectionReportModel.Line
    Private WithEvents lblCertificateNontransferrable As SectionReportModel.Label
    Private WithEvents txtSchedule As SectionReportModel.TextBox
    Private WithEvents lblScheduleID As SectionReportModel.Label
    Private WithEvents lnScheduleID As SectionReportModel.Line
    Private WithEvents txtFullTimeFee As SectionReportModel.TextBox
    Private WithEvents txtPartTimeFee As SectionReportModel.TextBox
    Private WithEvents Label452 As SectionReportModel.Label
    Private WithEvents Line453 As SectionReportModel.Line
    Private WithEvents Line454 As SectionReportModel.Line
    Private WithEvents Label449 As SectionReportModel.Label
    Private WithEvents Label451 As SectionReportModel.Label
    Private WithEvents lblAgreementRedeemable As SectionReportModel.Label
    Private WithEvents lblAgreementNontransferrable As SectionReportModel.Label
    Private WithEvents lnStopDate As SectionReportModel.Line
    Private WithEvents Line150 As SectionReportModel.Line
    Private WithEvents FeeRateType As SectionReportModel.Label
    Private WithEvents Line2 As SectionReportModel.Line
    Private WithEvents Line3 As SectionReportModel.Line
    Private WithEvents Line6 As SectionReportModel.Line
    Private WithEvents Line4 As SectionReportModel.Line
    Private WithEvents Line5 As SectionReportModel.Line
    Private WithEvents Line7 As SectionReportModel.Line
    Private WithEvents LogoImage As SectionReportModel.Picture

    ''' <summary>
    ''' Registers the calculated fields that FetchData assigns; assigning a field name that was
    ''' never added or supplied by the data source would fail at fetch time.
    ''' </summary>
    Private Sub CertificateAmendmentReport_Bananas_Spanish_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("AgencyPhoneExtension")
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("ChildAge")
        Me.Fields.Add("MemoOverRMR")
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("PaidByAgency")
        Me.Fields.Add("FeeRateType")
    End Sub

    Private Sub CertificateAmendmentReport_Bananas_Spanish_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        'set fields for section report data binding
        Dim AgencyPhoneExtension As String = "Phone: " & FixPhoneFormat(DefaultIfEmpty(Fields("AgencyPhone").Value, ""))
        Dim Extension As String = DefaultIfEmpty(Fields("Extension").Value, "")
        Dim AgencyFax As String = FixPhoneFormat(DefaultIfEmpty(Fields("FaxNumber").Value, ""))
        If Extension <> "" Then
            AgencyPhoneExtension += " Ext. " + Extension
        End If
        If (AgencyFax <> "") Then
            AgencyPhoneExtension += "     Fax: " + AgencyFax
        End If
        Me.Fields("AgencyPhoneExtension").Value() = Trim(AgencyPhoneExtension)
        Me.Fields("FamilyName").Value() = DefaultIfEmpty(Fields("ParentName").Value, "")
        Me.Fields("ChildName").Value() = DefaultIfEmpty(Fields("ChildName").Value, "")
        Me.Fields("FamilyName").Value() = Fields("ParentName").Value
        Me.Fields("ChildAge").Value() = CalculateAge(Fields("BirthDate").Value)
        ' Keeps only the first character of the rate type, so "Full" becomes "F" and an empty
        ' value stays "".
        Me.Fields("RateType").Value() = Microsoft.VisualBasic.Left(DefaultIfEmpty(Fields("RateType").Value, ""), 1)
        ' The memo text is a fixed Spanish sentence; the record's Memo is appended on a new line
        ' only when DefaultIfEmpty does not substitute Nothing, so an empty memo leaves the
        ' sentence alone.
        Me.Fields("MemoOverRMR").Value() = "Cuotas están en o arriba del Máximo en el Cuotas Comerciales." & IIf(DefaultIfEmpty(Fields("Memo").Value, Nothing) Is Nothing, "", vbCrLf & Fields("Memo").Value)
        ' Address lines are joined with single spaces before the city, state and zip text, so an
        ' empty second line leaves two spaces in a row.
        Me.Fields("ProviderAddress").Value() = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " &
                                               FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
        ' Inverts the parent flag: an empty PaidByParent defaults to True, giving PaidByAgency
        ' False, while PaidByParent False gives True.
        Me.Fields("PaidByAgency").Value() = Not DefaultIfEmpty(Fields("PaidByParent").Value, True)
        ' Appends a colon to a present rate type, so "Hourly" shows as "Hourly:", and yields ""
        ' when the value is empty.
        Me.Fields("FeeRateType").Value() = IIf(DefaultIfEmpty(Fields("FeeRateType").Value, Nothing) Is Nothing, "", Fields("FeeRateType").Value + ":")

        ' The short-circuit AndAlso checks that the field exists before its Value is read, and
        ' DBNull is skipped because it cannot be cast to a byte array.
        If Not Fields("Image") Is Nothing AndAlso Fields("Image").Value IsNot DBNull.Value Then
            'create and set image
            Dim bytes As Byte() = Fields("Image").Value
            ' Arrays of zero or one byte are ignored, so the logo keeps whatever image it already
            ' had instead of attempting to decode them.
            If bytes.Length > 1 Then
                Dim stream As New MemoryStream(bytes)
                Dim image = System.Drawing.Image.FromStream(stream)
                Me.LogoImage.Image = image
            End If
        End If

    End Sub

    Private Sub CertificateAmendmentReport_Bananas_Spanish_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' show or hide the barcode control depending on what is selected by the user
        If (CType(Me.Parameters("_CertificateFormat").Value, Byte) = 1) Then  'HCS
            Me.txtBarcode.Visible = CType(Me.Parameters("_CertificateBarcode").Value, Boolean)
        End If

        ' hide the schedule stop information if selected by the user
        If (CType(Me.Parameters("_CertificateHideScheduleStop").Value, Boolean)) Then
            ' The label, value and underline of the stop date are hidden together so no empty line
            ' or caption is left on the page.
            Me.lblStopDate.Visible = False
            Me.txtStopDate.Visible = False
            Me.lnStopDate.Visible = False
        End If

        ' if printing both certicifate and agreement, change to singular label
        If CType(Me.Parameters("_ReportTitle").Value, Byte) = 1 Then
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

        'create parameter list
        Dim Params As New List(Of SqlParameter)
        ' The only argument sent to the text procedure is the amendment flag set to True.
        Params.Add(New SqlParameter("@criAmendment", True))

        'set text report datasource
        subText.Report = New CertificateAmendmentReport_Text              'create new instance of text report
        subText.Report.DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptCertificate_Text_Spanish", Params.ToArray) 'populate data source
        subText.Report.DataMember = "TableName"                           'set data member

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' hide all controls if there is no schedule details
        Dim isVisible = Not IsDBNull(Me.txtScheduleDetailID.Value)

        Me.txtNoDetail.Visible = Not isVisible
        Me.chkVariable.Visible = isVisible
        Me.chkSunday.Visible = isVisible
        Me.chkMonday.Visible = isVisible
        Me.chkTuesday.Visible = isVisible
        Me.chkWednesday.Visible = isVisible
        Me.chkThursday.Visible = isVisible
        Me.chkFriday.Visible = isVisible
        Me.chkSaturday.Visible = isVisible
        Me.txtStartTime.Visible = isVisible
        Me.txtStopTime.Visible = isVisible
        Me.txtDailyHours.Visible = isVisible
        Me.txtWeeklyHours.Visible = isVisible
        Me.chkEvening.Visible = isVisible
        Me.chkWeekend.Visible = isVisible
        Me.chkSpecialNeeds.Visible = isVisible
        Me.chkExceptionalNeeds.Visible = isVisible
        Me.chkSeverelyHandicapped.Visible = isVisible
        Me.txtRateType.Visible = isVisible
        Me.txtProgramCode.Visible = isVisible
        Me.txtFTRate.Visible = isVisible
        Me.txtPTRate.Visible = isVisible
        Me.txtFTCoPay.Visible = isVisible
        Me.txtPTCoPay.Visible = isVisible
        Me.chkRateBook.Visible = isVisible
        Me.chkBreakfast.Visible = isVisible
        Me.chkLunch.Visible = isVisible
        Me.chkSnack.Visible = isVisible
        Me.chkDinner.Visible = isVisible
        Me.txtTotalHours.Visible = isVisible

    End Sub

    Private Sub ProviderIDFooter_Format(sender As Object, e As EventArgs) Handles ProviderIDFooter.Format
        ' show special "above rmr or has copay" message
        If CType(Me.Parameters("_RateExceedsRMR").Value, Boolean) Then
            Me.txtMemo.Visible = Not Me.chkAboveRMR.Checked
            Me.txtMemoOverRMR.Visible = Me.chkAboveRMR.Checked
        ElseIf CType(Me.Parameters("_NonZeroCoPay").Value, Boolean) Then
            Me.txtMemo.Visible = Not Me.chkNonZeroCoPay.Checked
            Me.txtMemoOverRMR.Visible = Me.chkNonZeroCoPay.Checked
        Else
            Me.txtMemo.Visible = True
            Me.txtMemoOverRMR.Visible = False
        End If

        ' hide paid by agency/parent is there is no registration fee
        If DefaultIfEmpty(Me.txtRegistrationMaterials.Value, 0) = 0 Then
            Me.lblPaidByAgency.Visible = False
            Me.chkPaidByAgency.Visible = False
            Me.lblPaidByParent.Visible = False
            Me.chkPaidByParent.Visible = False
        Else
            Me.lblPaidByAgency.Visible = True
            Me.chkPaidByAgency.Visible = True
            Me.lblPaidByParent.Visible = True
            Me.chkPaidByParent.Visible = True
        End If

    End Sub


End Class
