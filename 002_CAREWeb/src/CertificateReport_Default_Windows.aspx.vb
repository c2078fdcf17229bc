' Builds a per-record report by adding calculated fields when data initializes, then filling them
' in FetchData from the raw record columns (phone, age, memo, provider address, fee label and an
' optional logo image). ReportStart runs once before the records are read: it sets visibility from
' report parameters and binds the subText subreport to the result of a stored procedure.
' Detail_Format then runs for each detail section and shows or hides the schedule controls
' depending on whether the record has a schedule detail and variable hours. The fields added at
' data initialization must exist before FetchData assigns them.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.IO

Imports CAREData.DatabaseUtilities

Partial Public Class CertificateReport_Default_Windows
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Only ReportStart changes this barcode's visibility, and only in long format; otherwise it
    ''' keeps its designed setting.
    ''' </summary>
    Private WithEvents txtBarcode As GrapeCity.ActiveReports.SectionReportModel.Barcode

    ''' <summary>
    ''' Shown by Detail_Format in place of the start, stop, daily and weekly hours boxes whenever
    ''' VarHours has a value.
    ''' </summary>
    Private WithEvents txtvarHours As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label130 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtChildDOB As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtAge As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents lblStopDate As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line143 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line144 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line145 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line146 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents txtSchedule As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents lblScheduleID As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label452 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line453 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line454 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label449 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label451 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents FeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Line148 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Hidden together with txtSchedule and lblScheduleID unless the certificate format is long.
    ''' </summary>
    Private WithEvents lnScheduleID As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Hidden with lblStopDate and txtStopDate when the hide-stop parameter is true.
    ''' </summary>
    Private WithEvents lnStopDate As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line

#Region " Detail Items "

    ''' <summary>
    ''' Registers the calculated field names that FetchData writes for each record. FeeRateType is
    ''' then both read and rewritten by FetchData.
    ''' </summary>
    Private Sub CertificateReport_Default_Windows_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize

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

    Private Sub CertificateReport_Default_Windows_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData

        ' Builds "phone Ext. n" text. For example, extension "12" gives the formatted phone
        ' followed by " Ext. 12".
        Dim strPhoneExtension As String = FixPhoneFormat(DefaultIfEmpty(Fields("AgencyPhone").Value, ""))

        Dim strExtension As String = DefaultIfEmpty(Fields("Extension").Value, "")
        If strExtension <> "" Then
            strPhoneExtension = strPhoneExtension & " Ext. " & strExtension
        End If

        ' If the formatted phone is empty but an extension exists, the value starts with a space,
        ' and Trim turns it into "Ext. 12".
        Fields("AgencyPhoneExtension").Value = Trim(strPhoneExtension)

        Fields("FamilyName").Value = Fields("ParentName").Value

        Fields("ChildName").Value = Fields("ChildName").Value

        ' ChildAge is left blank when BirthDate is null.
        If Fields("BirthDate").Value IsNot DBNull.Value Then Fields("ChildAge").Value = CalculateAge(CDate(Fields("BirthDate").Value)) Else Fields("ChildAge").Value = ""

        ' Keeps only the first character, so "Full" becomes "F"; a null or empty rate type becomes
        ' "".
        Fields("RateType").Value = Left(DefaultIfEmpty(Fields("RateType").Value, ""), 1)

        ' The memo always starts with the fixed market-rate sentence. A non-empty Memo is appended
        ' after a line break.
        Fields("MemoOverRMR").Value = "Rates are at or over the Market Rate Maximum." & IIf(DefaultIfEmpty(Fields("Memo").Value, Nothing) Is Nothing, "", vbCrLf & Fields("Memo").Value)

        ' Joins the two address lines and the formatted city/state/zip with single spaces, so an
        ' empty second line leaves a double space.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        ' This inverts PaidByParent. When PaidByParent is missing it defaults to True, so
        ' PaidByAgency comes out False.
        Fields("PaidByAgency").Value = Not DefaultIfEmpty(Fields("PaidByParent").Value, True)

        ' Copies ParentAddress unchanged into the family address field.
        Fields("FamilyCityStateZip").Value = Fields("ParentAddress").Value

        ' Appends a colon to a non-empty value, so "Hourly" becomes "Hourly:"; null or empty gives
        ' "".
        Fields("FeeRateType").Value = IIf(DefaultIfEmpty(Fields("FeeRateType").Value, Nothing) Is Nothing, "", Fields("FeeRateType").Value + ":")

        Dim imgObj As Drawing.Image
        Dim byteArray As Byte()

        ' The image is decoded only when the Image field exists, is not null and holds more than
        ' one byte. LogoImage is never cleared here, so a record without an image keeps the logo
        ' set by an earlier record.
        If Not Fields("Image") Is Nothing Then
            If Not Fields("Image").Value Is System.DBNull.Value Then
                byteArray = DirectCast(Fields("Image").Value, Byte())
                If byteArray.Length > 1 Then
                    imgObj = Drawing.Image.FromStream(New MemoryStream(byteArray))
                    LogoImage.Image = imgObj
                End If
            End If
        End If

    End Sub

#End Region

#Region " Report Items "

    Private Sub CertificateReport_Default_Windows_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        ' Any format value other than 1 hides the schedule ID controls and leaves the barcode at
        ' its designed visibility.
        Dim bLongFormat As Boolean = CType(Parameters("_CertificateFormat").Value, Byte) = 1 ' Long

        txtSchedule.Visible = bLongFormat
        lblScheduleID.Visible = bLongFormat
        lnScheduleID.Visible = bLongFormat

        If bLongFormat Then
            txtBarcode.Visible = CType(Parameters("_CertificateBarcode").Value, Boolean)
        End If

        ' Only a true value hides the stop-date controls; false leaves them as designed.
        If CType(Parameters("_CertificateHideScheduleStop").Value, Boolean) Then
            lblStopDate.Visible = False
            txtStopDate.Visible = False
            lnStopDate.Visible = False
        End If

        ' A title value of 1 shows the certificate labels and hides the agreement labels. Any
        ' other value does the reverse, so exactly one label set is visible.
        If CType(Parameters("_ReportTitle").Value, Byte) = 1 Then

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

        ' The only parameter passed to srptCertificate_Text is @criAmendment, set to False.
        Dim oSqlParams = New List(Of SqlClient.SqlParameter)

        oSqlParams.Add(New SqlClient.SqlParameter("@criAmendment", False))
        Dim oReport As GrapeCity.ActiveReports.SectionReport

        ' Each report run creates a new text subreport instance and assigns it to subText before
        ' its data source is set.
        oReport = New CertificateReport_Text
        subText.Report = oReport

        Dim oDBU = New CAREData.DatabaseUtilities

        subText.Report.DataSource = oDBU.ExecuteProcedureReturnDataSet("srptCertificate_Text", oSqlParams.ToArray)
        ' This must match the name of the table inside the returned DataSet, or the subreport
        ' finds no rows.
        subText.Report.DataMember = "TableName"

    End Sub


    ''' <summary>
    ''' Runs once per detail section, so visibility is recomputed for every record. A null schedule
    ''' detail ID shows txtNoDetail and hides all schedule, rate, co-pay and meal controls.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format

        Dim bHasScheduleDetail = Not IsDBNull(txtScheduleDetailID.Value)
        txtNoDetail.Visible = Not bHasScheduleDetail
        chkVariable.Visible = bHasScheduleDetail
        chkSunday.Visible = bHasScheduleDetail
        chkMonday.Visible = bHasScheduleDetail
        chkTuesday.Visible = bHasScheduleDetail
        chkWednesday.Visible = bHasScheduleDetail
        chkThursday.Visible = bHasScheduleDetail
        chkFriday.Visible = bHasScheduleDetail
        chkSaturday.Visible = bHasScheduleDetail
        txtStartTime.Visible = bHasScheduleDetail
        txtStopTime.Visible = bHasScheduleDetail
        txtDailyHours.Visible = bHasScheduleDetail
        txtWeeklyHours.Visible = bHasScheduleDetail
        chkEvening.Visible = bHasScheduleDetail
        chkWeekend.Visible = bHasScheduleDetail
        chkSpecialNeeds.Visible = bHasScheduleDetail
        chkExceptionalNeeds.Visible = bHasScheduleDetail
        chkSeverelyHandicapped.Visible = bHasScheduleDetail
        txtRateType.Visible = bHasScheduleDetail
        txtProgramCode.Visible = bHasScheduleDetail
        txtFTRate.Visible = bHasScheduleDetail
        txtPTRate.Visible = bHasScheduleDetail
        txtFTCoPay.Visible = bHasScheduleDetail
        txtPTCoPay.Visible = bHasScheduleDetail
        chkRateBook.Visible = bHasScheduleDetail
        chkBreakfast.Visible = bHasScheduleDetail
        chkLunch.Visible = bHasScheduleDetail
        chkSnack.Visible = bHasScheduleDetail
        chkDinner.Visible = bHasScheduleDetail
        txtTotalHours.Visible = bHasScheduleDetail

        ' A non-empty VarHours replaces the time and hours boxes with txtvarHours, even when the
        ' record has no schedule detail.
        If Utilities.DefaultIfEmpty(Fields("VarHours").Value, "") <> "" Then
            txtStartTime.Visible = False
            txtStopTime.Visible = False
            txtDailyHours.Visible = False
            txtWeeklyHours.Visible = False
            txtvarHours.Visible = True
        Else
            txtStartTime.Visible = bHasScheduleDetail
            txtStopTime.Visible = bHasScheduleDetail
            txtDailyHours.Visible = bHasScheduleDetail
            txtWeeklyHours.Visible = bHasScheduleDetail
            txtvarHours.Visible = False
        End If


    End Sub

#End Region

End Class
