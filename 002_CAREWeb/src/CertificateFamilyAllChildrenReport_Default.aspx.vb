' Builds a section report of child-care certificates for a family's children from bound record
' columns. DataInitialize registers the calculated fields, and FetchData fills them for each
' record from raw columns such as phone, names, birth date, address, fee label and logo bytes.
' Detail_Format shows or hides the schedule controls depending on whether the row carries schedule
' detail data, and whether variable hours replace fixed times. Each time the provider footer
' formats, ProviderIDFooter_Format loads certificate text into a subreport from a stored
' procedure.
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports.Document

Imports CAREData

Imports RateTools
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO

Partial Public Class CertificateFamilyAllChildrenReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents GroupIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents chkEnrolled As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    Private WithEvents chkActual As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Line150 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents FeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Filled in FetchData from the binary Image column, so it keeps the most recent usable logo it
    ''' was given.
    ''' </summary>
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture

    ''' <summary>
    ''' Shown instead of the start, stop, daily and weekly hour boxes whenever VarHours has text.
    ''' </summary>
    Private WithEvents txtvarHours As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Adds the calculated field names that FetchData assigns for each record. RateType is not
    ''' added here because FetchData overwrites a bound column of that name in place.
    ''' </summary>
    Private Sub CertificateFamilyAllChildrenReport_Default_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyPhoneExtension")
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("ChildAge")
        Fields.Add("MemoOverRMR")
        Fields.Add("ProviderAddress")
        Fields.Add("PaidByAgency")
        Fields.Add("FeeRateType")
    End Sub


    ''' <summary>
    ''' Runs once per record, deriving display values from the bound columns before the sections
    ''' format.
    ''' </summary>
    Private Sub CertificateFamilyAllChildrenReport_Default_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Fix Phone
        Dim strAgencyPhoneExtension As String = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, ""))
        ' The extension is appended only when present. A formatted phone with extension 12 ends in
        ' " Ext. 12", and an empty phone leaves " Ext. 12", which the Trim below turns into "Ext.
        ' 12".
        Dim strExtension As String = Utilities.DefaultIfEmpty(Fields("Extension").Value, "")
        If strExtension <> "" Then
            strAgencyPhoneExtension &= " Ext. " & strExtension
        End If
        Fields("AgencyPhoneExtension").Value = Trim(strAgencyPhoneExtension)

        ' Last, First for Family Name 
        Fields("FamilyName").Value = Utilities.FixName(Fields("ParentFirstName").Value, Fields("ParentLastName").Value, 1)

        ' Child Name
        Fields("ChildName").Value = Utilities.FixName(Fields("FirstName").Value, Fields("LastName").Value, 1)

        ' Child Age
        Fields("ChildAge").Value = Utilities.CalculateAge(Fields("BirthDate").Value)

        ' Keeps only the first character of the rate type, so a value like "Full" becomes "F", and
        ' null or empty becomes "".
        Fields("RateType").Value = Left(Utilities.DefaultIfEmpty(Fields("RateType").Value, ""), 1)

        ' Memo is over the rate maximum and/or the rates are at or over the RMR (cert obj can only be displayed on the cert
        Fields("MemoOverRMR").Value = "Rates are at or over the Market Rate Maximum." & IIf(Utilities.DefaultIfEmpty(Fields("Memo").Value, Nothing) Is Nothing, "", vbCrLf & Fields("Memo").Value)

        ' Joins both address lines and the formatted city/state/zip with single spaces, so an
        ' empty second line leaves a double space.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        ' Inverts PaidByParent. A missing PaidByParent defaults to True, so PaidByAgency becomes
        ' False.
        Fields("PaidByAgency").Value = Not Utilities.DefaultIfEmpty(Fields("PaidByParent").Value, True)

        ' A non-empty fee rate type gets a trailing colon, so "X" becomes "X:", while null or
        ' empty becomes "" so no stray colon prints.
        Fields("FeeRateType").Value = IIf(Utilities.DefaultIfEmpty(Fields("FeeRateType").Value, Nothing) Is Nothing, "", Fields("FeeRateType").Value + ":")

        ' Checks that the field exists and is not DBNull before casting its value to a byte array.
        If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot DBNull.Value Then
            ' convert the binary image to actual image and assign to image object 

            Dim bytes As Byte() = Fields("Image").Value
            ' Arrays of zero or one byte are skipped, leaving LogoImage as it was.
            If bytes.Length > 1 Then
                Dim image = Drawing.Image.FromStream(New MemoryStream(bytes))
                LogoImage.Image = image
            End If
        End If
    End Sub

    ''' <summary>
    ''' The schedule detail ID decides the row's layout. When it is null, only txtNoDetail shows and
    ''' every schedule, rate and meal control is hidden.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        Dim varHasData As Boolean = Not IsDBNull(txtScheduleDetailID.Value)

        txtNoDetail.Visible = Not varHasData
        chkVariable.Visible = varHasData
        chkSunday.Visible = varHasData
        chkMonday.Visible = varHasData
        chkTuesday.Visible = varHasData
        chkWednesday.Visible = varHasData
        chkThursday.Visible = varHasData
        chkFriday.Visible = varHasData
        chkSaturday.Visible = varHasData
        txtStartTime.Visible = varHasData
        txtStopTime.Visible = varHasData
        txtDailyHours.Visible = varHasData
        txtWeeklyHours.Visible = varHasData
        chkEvening.Visible = varHasData
        chkWeekend.Visible = varHasData
        chkSpecialNeeds.Visible = varHasData
        chkExceptionalNeeds.Visible = varHasData
        chkSeverelyHandicapped.Visible = varHasData
        txtRateType.Visible = varHasData
        txtProgramCode.Visible = varHasData
        txtFTRate.Visible = varHasData
        txtPTRate.Visible = varHasData
        txtFTCoPay.Visible = varHasData
        txtPTCoPay.Visible = varHasData
        chkRateBook.Visible = varHasData
        chkBreakfast.Visible = varHasData
        chkLunch.Visible = varHasData
        chkSnack.Visible = varHasData
        chkDinner.Visible = varHasData
        txtTotalHours.Visible = varHasData

        ' Variable-hours text replaces the fixed start/stop and hour totals. Otherwise those boxes
        ' fall back to the schedule-data visibility set above, so both branches leave the four
        ' boxes and txtvarHours consistent.
        If Utilities.DefaultIfEmpty(Fields("VarHours").Value, "") <> "" Then
            txtStartTime.Visible = False
            txtStopTime.Visible = False
            txtDailyHours.Visible = False
            txtWeeklyHours.Visible = False
            txtvarHours.Visible = True
        Else
            txtStartTime.Visible = varHasData
            txtStopTime.Visible = varHasData
            txtDailyHours.Visible = varHasData
            txtWeeklyHours.Visible = varHasData
            txtvarHours.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' A fresh text subreport is created each time this footer formats, so each provider group gets
    ''' its own instance and data.
    ''' </summary>
    Private Sub ProviderIDFooter_Format(sender As Object, e As EventArgs) Handles ProviderIDFooter.Format


        certificateTextSubreport = New CertificateReport_Text()
        Dim parameters As New List(Of SqlParameter)
        ' The amendment flag is always passed as False, so this report only requests non-amendment
        ' certificate text.
        parameters.Add(New SqlParameter("@criAmendment", False))

        certificateTextSubreport.DataSource = (New DatabaseUtilities()).ExecuteProcedureReturnDataSet("srptCertificate_Text", parameters.ToArray)
        ' Selects the table named "TableName" from the DataSet the procedure returns. The
        ' subreport binds to that table.
        certificateTextSubreport.DataMember = "TableName"

        subText.Report = certificateTextSubreport

    End Sub

End Class
