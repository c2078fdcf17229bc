' Prints a certificate report covering all children in a family. DataInitialize registers
' calculated fields. FetchData fills those fields from each raw record: the phone with its
' extension, formatted names, the child's age, the memo text, the provider address, the payer flag
' and an optional logo. Detail_Format shows or hides the schedule controls, depending on whether
' the record has schedule detail and whether variable hours are given. Each provider footer loads
' a text subreport from a stored procedure.
Imports System.Data.SqlClient

Partial Public Class CertificateFamilyAllChildrenReport_Default_Windows
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRegistrationMaterials As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPaidByParent As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents chkPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkPaidByParent As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMemoOverRMR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents chkAboveRMR As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkNonZeroCoPay As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents chkEnrolled As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkActual As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblStopDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnStopDate As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line150 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents FeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtvarHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This subreport is replaced with a new instance every time ProviderIDFooter_Format runs, so
    ''' it holds only the most recently loaded text.
    ''' </summary>
    Private WithEvents certificateTextSubreport As GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These names are not source columns. FetchData writes their values for each record, and they
    ''' must be registered here before FetchData assigns them.
    ''' </summary>
    Private Sub CertificateFamilyAllChildrenReport_Default_Windows_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("AgencyPhoneExtension")
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("ChildAge")
        Me.Fields.Add("MemoOverRMR")
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("PaidByAgency")
        Me.Fields.Add("FeeRateType")
    End Sub

    Private Sub CertificateFamilyAllChildrenReport_Default_Windows_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Dim varAgencyPhoneExtension As String

        ' A null or empty phone becomes "" before formatting. With extension "12" the result is
        ' the formatted phone followed by " Ext. 12". If the phone formats to an empty string,
        ' Trim reduces the value to "Ext. 12".
        varAgencyPhoneExtension = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("AgencyPhone").Value, ""))
        Dim varExtension As String = Utilities.DefaultIfEmpty(Me.Fields("Extension").Value, "")
        If varExtension <> "" Then varAgencyPhoneExtension = varAgencyPhoneExtension & " Ext. " & varExtension
        Fields("AgencyPhoneExtension").Value = Trim(varAgencyPhoneExtension)

        ' Parent and child names go through the same FixName call with mode 1, so both are laid
        ' out the same way.
        Fields("FamilyName").Value = Utilities.FixName(Me.Fields("ParentFirstName").Value, Me.Fields("ParentLastName").Value, 1)
        Fields("ChildName").Value = Utilities.FixName(Me.Fields("FirstName").Value, Me.Fields("LastName").Value, 1)

        ' A null birth date leaves the age empty instead of reaching CDate, which cannot convert
        ' DBNull.
        If Me.Fields("BirthDate").Value IsNot DBNull.Value Then Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Me.Fields("BirthDate").Value)) Else Fields("ChildAge").Value = ""
        ' Only the first character of the rate type is kept, so a null or empty rate type stays
        ' "".
        Fields("RateType").Value = Left(Utilities.DefaultIfEmpty(Me.Fields("RateType").Value, ""), 1)
        ' The fixed market-rate sentence always appears. The memo follows on a new line only when
        ' DefaultIfEmpty does not reduce it to Nothing.
        Fields("MemoOverRMR").Value = "Rates are at or over the Market Rate Maximum." & IIf(Utilities.DefaultIfEmpty(Me.Fields("Memo").Value, Nothing) Is Nothing, "", vbCrLf & Me.Fields("Memo").Value)
        Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value & " " & Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)
        ' PaidByAgency is the inverse of PaidByParent. A missing PaidByParent defaults to True, so
        ' PaidByAgency becomes False in that case.
        Fields("PaidByAgency").Value = Not Utilities.DefaultIfEmpty(Me.Fields("PaidByParent").Value, True)

        ' A non-empty fee rate type gets a trailing colon, so "Full" prints as "Full:". An empty
        ' or null value prints nothing.
        Me.Fields("FeeRateType").Value = IIf(Utilities.DefaultIfEmpty(Me.Fields("FeeRateType").Value, Nothing) Is Nothing, "", Me.Fields("FeeRateType").Value + ":")

        ' The logo is decoded only when the Image field exists and its value is not null.
        ' Otherwise LogoImage keeps whatever image it already had.
        If Me.Fields("Image") IsNot Nothing AndAlso Me.Fields("Image").Value IsNot DBNull.Value Then
            Dim varImage As System.Drawing.Image
            Dim byteImage() As Byte
            byteImage = Me.Fields("Image").Value
            ' Byte arrays of length 0 or 1 are skipped, and only longer arrays are decoded. The
            ' MemoryStream is left open because System.Drawing images read from a stream need that
            ' stream for the image's lifetime.
            If byteImage.Length > 1 Then
                varImage = System.Drawing.Image.FromStream(New System.IO.MemoryStream(byteImage))
                Me.LogoImage.Image = varImage
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs for each detail record before it is rendered. It switches between the schedule controls
    ''' and the txtNoDetail placeholder.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim isScheduleDetailDataAvailable As Boolean
        ' A null schedule detail ID means the record carries no schedule row, so every schedule
        ' control below is hidden and txtNoDetail is shown instead.
        isScheduleDetailDataAvailable = Not IsDBNull(txtScheduleDetailID.Value)

        Me.txtNoDetail.Visible = Not isScheduleDetailDataAvailable

        Me.chkVariable.Visible = isScheduleDetailDataAvailable
        Me.chkSunday.Visible = isScheduleDetailDataAvailable
        Me.chkMonday.Visible = isScheduleDetailDataAvailable
        Me.chkTuesday.Visible = isScheduleDetailDataAvailable
        Me.chkWednesday.Visible = isScheduleDetailDataAvailable
        Me.chkThursday.Visible = isScheduleDetailDataAvailable
        Me.chkFriday.Visible = isScheduleDetailDataAvailable
        Me.chkSaturday.Visible = isScheduleDetailDataAvailable
        Me.txtStartTime.Visible = isScheduleDetailDataAvailable
        Me.txtStopTime.Visible = isScheduleDetailDataAvailable
        Me.txtDailyHours.Visible = isScheduleDetailDataAvailable
        Me.txtWeeklyHours.Visible = isScheduleDetailDataAvailable
        Me.chkEvening.Visible = isScheduleDetailDataAvailable
        Me.chkWeekend.Visible = isScheduleDetailDataAvailable
        Me.chkSpecialNeeds.Visible = isScheduleDetailDataAvailable
        Me.chkExceptionalNeeds.Visible = isScheduleDetailDataAvailable
        Me.chkSeverelyHandicapped.Visible = isScheduleDetailDataAvailable
        Me.txtRateType.Visible = isScheduleDetailDataAvailable
        Me.txtProgramCode.Visible = isScheduleDetailDataAvailable
        Me.txtFTRate.Visible = isScheduleDetailDataAvailable
        Me.txtPTRate.Visible = isScheduleDetailDataAvailable
        Me.txtFTCoPay.Visible = isScheduleDetailDataAvailable
        Me.txtPTCoPay.Visible = isScheduleDetailDataAvailable
        Me.chkRateBook.Visible = isScheduleDetailDataAvailable
        Me.chkBreakfast.Visible = isScheduleDetailDataAvailable
        Me.chkLunch.Visible = isScheduleDetailDataAvailable
        Me.chkSnack.Visible = isScheduleDetailDataAvailable
        Me.chkDinner.Visible = isScheduleDetailDataAvailable
        Me.txtTotalHours.Visible = isScheduleDetailDataAvailable

        ' Non-empty VarHours takes precedence. The four time and hour boxes are hidden and
        ' txtvarHours is shown, even when there is no schedule detail.
        If Utilities.DefaultIfEmpty(Me.Fields("VarHours").Value, "") <> "" Then
            Me.txtStartTime.Visible = False
            Me.txtStopTime.Visible = False
            Me.txtDailyHours.Visible = False
            Me.txtWeeklyHours.Visible = False
            Me.txtvarHours.Visible = True
        Else
            ' This branch reapplies the availability flag so that the result matches the block
            ' above. It also hides txtvarHours.
            Me.txtStartTime.Visible = isScheduleDetailDataAvailable
            Me.txtStopTime.Visible = isScheduleDetailDataAvailable
            Me.txtDailyHours.Visible = isScheduleDetailDataAvailable
            Me.txtWeeklyHours.Visible = isScheduleDetailDataAvailable
            Me.txtvarHours.Visible = False
        End If
    End Sub

    Private Sub ProviderIDFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProviderIDFooter.Format
        ' load subreport
        certificateTextSubreport = New CertificateReport_Text
        Dim strparms As New List(Of SqlParameter)
        strparms.Add(New SqlParameter("@criAmendment", False))
        certificateTextSubreport.DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptCertificate_Text", strparms.ToArray)
        ' The subreport reads the data set table named "TableName".
        certificateTextSubreport.DataMember = "TableName"
        subText.Report = certificateTextSubreport
    End Sub

End Class
