' Lays out and fills a family certificate report in ActiveReports, with computed display fields,
' an optional agency logo and a text subreport. DataInitialize registers the calculated field
' names, and FetchData then fills them for each record from raw fields such as the parent and
' child names, phone, memo and provider address. Format handlers run as each section renders. They
' switch controls on or off from the current record: schedule details, the full-time or part-time
' fee, and the paid-by boxes. The footer also builds the subreport from a stored procedure.
Imports System.IO
Imports System.Drawing
Imports CAREData
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Partial Public Class CertificateFamilyReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " Control Variables "

    Private WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label130 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildDOB As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblStopDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCertificateRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line143 As GrapeCity.ActiveReports.SectionReportModel.Line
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
    Private WithEvents lblCertificate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line263 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line153 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Shown or hidden per certificate in FirstNameHeader_Format, together with txtPartTimeFee,
    ''' from FamilyFeeType.
    ''' </summary>
    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label452 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line453 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line454 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label449 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label451 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreement As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreementRedeemable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblAgreementNontransferrable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnStopDate As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line150 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents FeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Filled in FetchData only when the record carries an image of more than one byte, so a record
    ''' without one keeps the image from the last record that had it.
    ''' </summary>
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox

#End Region
    ''' <summary>
    ''' Registers the calculated fields before any record is read, so FetchData can assign them and
    ''' bound controls can show them.
    ''' </summary>
    Private Sub CertificateFamilyReport_Default_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyPhoneExtension")
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("ChildAge")
        Fields.Add("MemoOverRMR")
        Fields.Add("ProviderAddress")
        Fields.Add("PaidByAgency")
        Fields.Add("FeeRateType")

    End Sub
    Private Sub CertificateFamilyReport_Default_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' Builds the agency phone text with an optional extension, for example extension "12"
        ' gives the formatted phone followed by " Ext. 12"; an empty or missing extension leaves
        ' the formatted phone alone.
        Dim strPhone As String = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, ""))
        Dim strExtension As String = Utilities.DefaultIfEmpty(Fields("Extension").Value, "")
        If strExtension <> "" Then
            strPhone &= " Ext. " & strExtension
        End If
        ' Trim strips any leading or trailing spaces left by the concatenation.
        Fields("AgencyPhoneExtension").Value = Trim(strPhone)
        Fields("FamilyName").Value = Utilities.FixName(Fields("ParentFirstName").Value, Fields("ParentLastName").Value, 1)
        Fields("ChildName").Value = Utilities.FixName(Fields("FirstName").Value, Fields("LastName").Value, 1)
        Fields("ChildAge").Value = Utilities.CalculateAge(Fields("BirthDate").Value)
        ' Cuts the rate type to its first character, for example "Hourly" becomes "H"; a null or
        ' empty value becomes "".
        Fields("RateType").Value = Left(Utilities.DefaultIfEmpty(Fields("RateType").Value, ""), 1)
        ' The market-rate sentence is always present; a non-empty Memo is put on a new line after
        ' it, otherwise nothing is added.
        Fields("MemoOverRMR").Value = "Rates are at or over the Market Rate Maximum." & IIf(Utilities.DefaultIfEmpty(Fields("Memo").Value, Nothing) Is Nothing, "", vbCrLf & Fields("Memo").Value)
        ' Joins both address lines and the city, state and zip with single spaces, so an empty
        ' second line leaves a double space.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " &
                                          Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
        ' The agency pays whenever the parent does not; a missing PaidByParent counts as True, so
        ' PaidByAgency becomes False.
        Fields("PaidByAgency").Value = Not Utilities.DefaultIfEmpty(Fields("PaidByParent").Value, True)
        ' Adds a colon to a non-empty rate label, for example "Daily" becomes "Daily:", and a null
        ' or empty label becomes "".
        Fields("FeeRateType").Value = IIf(Utilities.DefaultIfEmpty(Fields("FeeRateType").Value, Nothing) Is Nothing, "", Fields("FeeRateType").Value + ":")
        ' The Image column may be absent from the data source or null, so each case is checked
        ' before the bytes are cast.
        If Not Fields("Image") Is Nothing Then
            If Fields("Image").Value IsNot DBNull.Value Then
                Dim imageData As Byte() = CType(Fields("Image").Value, Byte())
                Dim imageDataLength As Integer = imageData.Length
                ' Arrays of zero or one byte are skipped rather than passed to Image.FromStream.
                If imageDataLength > 1 Then
                    'This is a known problem where ActiveReports can not deal with stream objects that have already been 
                    'read and left open.  This will occur in various situations when reading an image from the database.  
                    'Setting the .Position to 0 didn't work, but this hack of creating a new MemoryStream from the byte array does work.  
                    Dim img As Image = Image.FromStream(New MemoryStream(imageData))
                    LogoImage.Image = img
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shows the full schedule block when txtScheduleDetailID holds a value, and only the
    ''' txtNoDetail message when it is DBNull; noDetail is True exactly when an ID is present.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim scheduleID As Object = txtScheduleDetailID.Value
        Dim noDetail As Boolean = Not IsDBNull(scheduleID)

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
        ' Every control listed above shares the same flag, so a control added to the schedule
        ' block must be added here as well or it will stay visible when there is no schedule.
        txtTotalHours.Visible = noDetail
    End Sub

    Private Sub FirstNameHeader_Format(sender As Object, e As EventArgs) Handles FirstNameHeader.Format
        ' FamilyFeeType 0 shows both fees, 1 shows only the full-time fee, and any other value
        ' shows only the part-time fee. When the field is missing or null, visibility is left as
        ' the previous certificate set it.
        If Not Fields("FamilyFeeType") Is Nothing Then
            If Fields("FamilyFeeType").Value IsNot DBNull.Value Then
                If Fields("FamilyFeeType").Value = 0 Then
                    txtFullTimeFee.Visible = True
                    txtPartTimeFee.Visible = True
                ElseIf Fields("FamilyFeeType").Value = 1 Then
                    txtFullTimeFee.Visible = True
                    txtPartTimeFee.Visible = False
                Else
                    txtFullTimeFee.Visible = False
                    txtPartTimeFee.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The four paid-by controls appear only when txtRegistrationMaterials is non-zero; a null or
    ''' empty value counts as 0 and hides them.
    ''' </summary>
    Private Sub ProviderIDFooter_Format(sender As Object, e As EventArgs) Handles ProviderIDFooter.Format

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

        ' The procedure is called with @criAmendment set to False, so the subreport gets the
        ' non-amendment text.
        Dim params As New List(Of SqlClient.SqlParameter)
        params.Add(New SqlClient.SqlParameter("@criAmendment", False))

        ' A new subreport and a new database call are made each time this footer is formatted,
        ' that is, once per provider group.
        Dim rpt As SectionReport = New CertificateReport_Text
        Dim dbUtilities As New DatabaseUtilities
        rpt.DataSource = dbUtilities.ExecuteProcedureReturnDataSet("srptCertificate_Text", params.ToArray)
        ' DataMember picks the table by name from the returned DataSet, so the procedure's result
        ' table must carry this exact name for the subreport to bind rows.
        rpt.DataMember = "TableName"

        ' Assigning the report here, during Format, makes the subText control render this freshly
        ' filled instance in this footer.
        subText.Report = rpt

    End Sub

End Class
