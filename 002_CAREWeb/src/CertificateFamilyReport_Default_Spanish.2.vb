' Builds a certificate or agreement report for a child's care placement, one record at a time, and
' adds a text subreport loaded from a stored procedure. DataInitialize adds the computed fields,
' and FetchData fills them for each record from the raw columns. Detail_Format then shows either
' the schedule controls or the no-schedule text, depending on whether a schedule detail exists.
' ReportStart reads report parameters to hide the stop date and to choose between the certificate
' and agreement labels. ProviderIDFooter_Format fetches the text dataset and binds it to the
' subreport.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports System.Web.Mvc
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.IO
Imports System.Data.SqlClient


Partial Public Class CertificateFamilyReport_Default_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " Controls "

    Private WithEvents txtProviderPayeeNameLabel As TextBox
    Private WithEvents txtProviderPayeeName As TextBox
    Private WithEvents txtMemo As TextBox
    Private WithEvents txtMemoOverRMR As TextBox
    Private WithEvents Label178 As Label
    Private WithEvents txtProviderID As TextBox
    Private WithEvents Line180 As Line
    Private WithEvents Line182 As Line
    Private WithEvents txtRegistrationMaterials As TextBox
    Private WithEvents lblPaidByAgency As Label
    Private WithEvents lblPaidByParent As Label
    Private WithEvents Label206 As Label
    Private WithEvents Label213 As Label
    Private WithEvents Label215 As Label
    Private WithEvents Label216 As Label
    Private WithEvents txtProviderType As TextBox
    Private WithEvents Line220 As Line
    Private WithEvents Line225 As Line
    Private WithEvents Label229 As Label
    Private WithEvents Label231 As Label
    Private WithEvents Line241 As Line
    Private WithEvents Label288 As Label
    Private WithEvents txtFeeDate As TextBox
    Private WithEvents Line290 As Line
    Private WithEvents chkAboveRMR As CheckBox
    Private WithEvents chkNonZeroCoPay As CheckBox
    Private WithEvents chkEnrolled As CheckBox
    Private WithEvents chkActual As CheckBox
    Private WithEvents chkPaidByAgency As CheckBox
    Private WithEvents chkPaidByParent As CheckBox
    Private WithEvents chkSiblingDiscount As CheckBox
    Private WithEvents Line2 As Line
    Private WithEvents Line1 As Line
    Private WithEvents Line4 As Line
    Private WithEvents txtScheduleType As TextBox
    Private WithEvents Line3 As Line
    Private WithEvents Line322 As Line
    Private WithEvents GroupID As GroupHeader
    Private WithEvents GroupFooter1 As GroupFooter
    Private WithEvents Line10 As Line
    Private WithEvents Line5 As Line
    ''' <summary>
    ''' Holds the subreport instance given to subText. It is created again in ReportStart and again
    ''' on every provider footer format, so each footer gets a freshly bound copy.
    ''' </summary>
    Private WithEvents certificateTextSubreport As SectionReport

#End Region

#Region " Events "

    ''' <summary>
    ''' The computed fields must exist here, before any FetchData runs, because FetchData assigns
    ''' their values by name for every record.
    ''' </summary>
    Private Sub CertificateFamilyReport_Default_Spanish_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        '
        '   Description:    report binding, layout settings and initialization
        '

        'create report level fields added in SQL function
        Me.Fields.Add("AgencyPhoneExtension")
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("ChildAge")
        Me.Fields.Add("MemoOverRMR")
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("PaidByAgency")
        Me.Fields.Add("FeeRateType")

    End Sub

    Private Sub CertificateFamilyReport_Default_Spanish_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        '
        '   Description:    record binding and sorting done before the report is displayed
        '

        'fix agency phone and append extension
        Dim sAgencyPhoneExtension As String
        ' The raw phone is formatted first. A non-empty Extension such as "204" then adds the
        ' suffix " Ext. 204". With no extension the formatted phone is kept as is, and Trim$
        ' strips any stray whitespace.
        sAgencyPhoneExtension = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("AgencyPhone").Value, ""))
        Dim sAgencyPhoneExt As String
        sAgencyPhoneExt = Utilities.DefaultIfEmpty(Me.Fields("Extension").Value, "")
        If sAgencyPhoneExt <> "" Then sAgencyPhoneExtension = sAgencyPhoneExtension & " Ext. " & sAgencyPhoneExt
        Me.Fields("AgencyPhoneExtension").Value = Trim$(sAgencyPhoneExtension)

        'fix family name
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("ParentFirstName").Value, Me.Fields("ParentLastName").Value, 1)

        'fix child name
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("FirstName").Value, Me.Fields("LastName").Value, 1)

        'calculate child age
        If Me.Fields("BirthDate").Value IsNot DBNull.Value Then Me.Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Me.Fields("BirthDate").Value)) Else Me.Fields("ChildAge").Value = ""

        'fix rate type
        Me.Fields("RateType").Value = Left(CStr(Utilities.DefaultIfEmpty(Me.Fields("RateType").Value, "")), 1)

        'fix memo over rmr
        Me.Fields("MemoOverRMR").Value = "Rates are at or over the Market Rate Maximum." & IIf(Utilities.DefaultIfEmpty(Me.Fields("Memo").Value, Nothing) Is Nothing, "", vbNewLine & Me.Fields("Memo").Value)

        'fix provider address
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value & " " & Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)

        'set paid by agency flag
        Me.Fields("PaidByAgency").Value = Not Utilities.DefaultIfEmpty(Me.Fields("PaidByParent").Value, True)

        'fix fee rate type
        Me.Fields("FeeRateType").Value = IIf(Utilities.DefaultIfEmpty(Me.Fields("FeeRateType").Value, Nothing) Is Nothing, "", Me.Fields("FeeRateType").Value + ":")

        ' The logo is replaced only when the Image field is present, not DBNull, and has more than
        ' one byte. Otherwise LogoImage keeps the picture it already has.
        Dim oImage As System.Drawing.Image
        If Me.Fields("Image") IsNot Nothing Then
            If Me.Fields("Image").Value IsNot System.DBNull.Value Then
                Dim aryImage() As Byte
                aryImage = CType(Me.Fields("Image").Value, Byte())
                If aryImage.Length > 1 Then
                    ' The stream is not closed, because Image.FromStream requires its source
                    ' stream to stay open for as long as the image is in use.
                    Dim imageStream As New MemoryStream(aryImage)
                    oImage = System.Drawing.Image.FromStream(imageStream)
                    CType(Me.LogoImage, GrapeCity.ActiveReports.SectionReportModel.Picture).Image = oImage
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs for each detail row. A DBNull txtScheduleDetailID means the placement has no schedule,
    ''' so every schedule field is hidden and only txtNoDetail is shown. Any other value reverses
    ''' this.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '
        '   Description:    if there is no schedule, then we will not show the schedule details
        '
        Dim bShowSchedule As Boolean = CBool(IIf(IsDBNull(txtScheduleDetailID.Value), False, True))

        'show or hide the no schedule textboxes and the schedule textboxes
        txtNoDetail.Visible = Not bShowSchedule
        chkVariable.Visible = bShowSchedule
        chkSunday.Visible = bShowSchedule
        chkMonday.Visible = bShowSchedule
        chkTuesday.Visible = bShowSchedule
        chkWednesday.Visible = bShowSchedule
        chkThursday.Visible = bShowSchedule
        chkFriday.Visible = bShowSchedule
        chkSaturday.Visible = bShowSchedule
        txtStartTime.Visible = bShowSchedule
        txtStopTime.Visible = bShowSchedule
        txtDailyHours.Visible = bShowSchedule
        txtWeeklyHours.Visible = bShowSchedule
        chkEvening.Visible = bShowSchedule
        chkWeekend.Visible = bShowSchedule
        chkSpecialNeeds.Visible = bShowSchedule
        chkExceptionalNeeds.Visible = bShowSchedule
        chkSeverelyHandicapped.Visible = bShowSchedule
        txtRateType.Visible = bShowSchedule
        txtProgramCode.Visible = bShowSchedule
        txtFTRate.Visible = bShowSchedule
        txtPTRate.Visible = bShowSchedule
        txtFTCoPay.Visible = bShowSchedule
        txtPTCoPay.Visible = bShowSchedule
        chkRateBook.Visible = bShowSchedule
        chkBreakfast.Visible = bShowSchedule
        chkLunch.Visible = bShowSchedule
        chkSnack.Visible = bShowSchedule
        chkDinner.Visible = bShowSchedule
        txtTotalHours.Visible = bShowSchedule
    End Sub

    Private Sub ProviderIDFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ProviderIDFooter.Format
        ' A new subreport instance is created on each footer format, so every provider group binds
        ' its own freshly loaded text.
        certificateTextSubreport = New CertificateReport_Text

        'read in text from database
        Dim datasetText As DataSet
        Dim params As New List(Of SqlParameter)
        ' @criAmendment is passed as False, so the procedure returns the text for an original
        ' certificate.
        params.Add(New SqlParameter("@criAmendment", False))
        datasetText = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptCertificate_Text_Spanish", params.ToArray)
        certificateTextSubreport.DataSource = datasetText
        ' The subreport reads the dataset table named by DataMember. The procedure's result table
        ' must therefore match this name.
        certificateTextSubreport.DataMember = "TableName"

        'Load subreports
        subText.Report = certificateTextSubreport
    End Sub

    ''' <summary>
    ''' Runs once before the report is processed. The visibility chosen here applies to every page.
    ''' </summary>
    Private Sub CCertificateFamilyReport_Default_Spanish_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        '
        '   Description:    Run time changes
        '
        certificateTextSubreport = New CertificateReport_Text

        ' When the parameter is True, the stop date label, value and line are all hidden, so the
        ' certificate prints no end date.
        If CType(Me.Parameters("_CertificateHideScheduleStop").Value, Boolean) = True Then
            'hide stop date from certificate
            lblStopDate.Visible = False
            txtStopDate.Visible = False
            lnStopDate.Visible = False
        End If

        ' Convert.ToByte throws if the value is not numeric or falls outside 0 to 255. A value of
        ' 1 shows the three certificate labels. Any other number, such as 2, shows the three
        ' agreement labels instead, so exactly one set is ever visible.
        If Convert.ToByte(Me.Parameters("_ReportTitle").Value) = 1 Then
            'show the certificate
            Me.lblCertificate.Visible = True
            Me.lblCertificateNontransferrable.Visible = True
            Me.lblCertificateRedeemable.Visible = True
            Me.lblAgreement.Visible = False
            Me.lblAgreementNontransferrable.Visible = False
            Me.lblAgreementRedeemable.Visible = False
        Else
            'show the agreement
            Me.lblCertificate.Visible = False
            Me.lblCertificateNontransferrable.Visible = False
            Me.lblCertificateRedeemable.Visible = False
            Me.lblAgreement.Visible = True
            Me.lblAgreementNontransferrable.Visible = True
            Me.lblAgreementRedeemable.Visible = True
        End If

    End Sub

#End Region

End Class
