' Builds an attendance sheet from one record per calendar day by deriving display fields, showing
' a logo for each agency and shading some rows. ReportStart runs first and loads every agency's
' logo into the AllAgencyLogo collection, keyed by agency ID. DataInitialize registers the
' calculated fields, and FetchData fills them for each record. PageStart then uses the current
' record's AgencyID to choose that page's logo from the preloaded collection, so it depends on
' ReportStart having filled it. Detail_Format replaces each row's date with its day number and
' grays out rows without service or on holidays.
Imports System.Drawing
Imports CAREData

Partial Public Class AttendanceSheetReport_ZalveVex
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Report controls placed on the layout; WithEvents lets handlers in this class subscribe to
    ''' their events.
    ''' </summary>
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text575 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text573 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Registers calculated fields so FetchData can assign them. Raw columns such as ProviderCity
    ''' or ChildFirstName are read from the data source and are not added here.
    ''' </summary>
    Private Sub AttendanceSheetReport_ZalveVex_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ProviderCityStateZip")
        Fields.Add("Phone")
        Fields.Add("ChildName")
        Fields.Add("FamilyName")
        Fields.Add("SpecialistName")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("AgencyPhoneFormatted")
        Fields.Add("ProviderAddress")
        Fields.Add("Date")
        Fields.Add("Period")
    End Sub

    ''' <summary>
    ''' Runs once per record and combines raw columns into display strings. For example,
    ''' ChildFirstName "Ana" and ChildLastName "Ruiz" give ChildName "Ana Ruiz".
    ''' </summary>
    Private Sub AttendanceSheetReport_ZalveVex_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
        Fields("Phone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")
        Fields("ChildName").Value = Fields("ChildFirstName").Value & " " & Fields("ChildLastName").Value
        Fields("FamilyName").Value = Fields("FamilyFirstName").Value & " " & Fields("FamilyLastName").Value
        Fields("SpecialistName").Value = Fields("SpecialistFirstName").Value & " " & Fields("SpecialistLastName").Value
        ' Overwrites AgencyPhone in place, so the next line formats the value this line has
        ' already formatted.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("AgencyPhoneFormatted").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        ' An empty address part becomes "", and the parts are always joined with one space. "12
        ' Oak St" with an empty second line gives "12 Oak St " with a trailing space.
        Fields("ProviderAddress").Value = Utilities.DefaultIfEmpty(Fields("ProviderAddress1").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("ProviderAddress2").Value, "")
        ' Uses the print time's short date in the current culture, not a value from the data.
        Fields("Date").Value = Date.Now.ToShortDateString
        ' Joins the start and stop values with a hyphen using their default string conversion,
        ' giving "start-stop".
        Fields("Period").Value = Fields("StartDate").Value & "-" & Fields("StopDate").Value
    End Sub

    Private Sub AttendanceSheetReport_ZalveVex_PageStart(sender As Object, e As EventArgs) Handles Me.PageStart
        ' An empty AgencyID becomes 0, and that value is the key used to look up the logo bytes
        ' loaded in ReportStart.
        Dim CurrentAgencyID As Integer = Utilities.DefaultIfEmpty(Fields("AgencyID").Value, 0)
        Dim Logo As Image
        Dim ReportImageData As Byte() = AllAgencyLogo(CurrentAgencyID)
        ' Data of zero or one byte is not decoded, and LogoImage is cleared for this page.
        If (ReportImageData.Length > 1) Then
            ' Decodes the stored bytes into an image in memory; no file is involved.
            Logo = Image.FromStream(New System.IO.MemoryStream(ReportImageData))
            LogoImage.Image = Logo
        Else
            LogoImage.Image = Nothing
        End If
    End Sub

    Private Sub AttendanceSheetReport_ZalveVex_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Shows or hides the ProviderIDHeader section according to the _PrintSlipSheet report
        ' parameter.
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value
        Dim dbu As New DatabaseUtilities
        ' Fetches all agency logos in one call, so pages don't query the database for each agency.
        Dim AllAgencyLogoDataTable As DataSet = dbu.ExecuteProcedureReturnDataSet("srptTimeSheet_AllAgencyLogo")
        Dim CurrentAgencyID As Integer
        Dim CurrentLogo As Byte()
        ' Reads each row's AgencyID and Image columns by name. The two variables are declared
        ' outside the row loop, so they keep their values between rows.
        For Each DR As DataRow In AllAgencyLogoDataTable.Tables(0).Rows
            For Each CurrentColumn As DataColumn In AllAgencyLogoDataTable.Tables(0).Columns
                If CurrentColumn.ColumnName = "AgencyID" Then
                    CurrentAgencyID = DR(CurrentColumn.ColumnName)
                End If
                If CurrentColumn.ColumnName = "Image" Then
                    CurrentLogo = DR(CurrentColumn.ColumnName)
                End If
            Next
            AllAgencyLogo.Add(CurrentAgencyID, CurrentLogo)
        Next
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Takes the day of month from CalendarDate, so the 15th of any month gives 15.
        Dim currentDay As Integer = DatePart(DateInterval.Day, Fields("CalendarDate").Value)
        ' The full date must be read before the next line overwrites the textbox with the day
        ' number, because the holiday check needs the whole date.
        Dim currentDate As Date = CDate(txtCalendarDate.Value)
        txtCalendarDate.Value = currentDay
        ' Grays a row when it has no service or falls on a holiday. Or, unlike OrElse, evaluates
        ' both sides, so IsHoliday is always called.
        If txtHasService.Value = 0 Or Utilities.IsHoliday(currentDate) Then
            Detail.BackColor = Color.LightGray
        Else
            ' The same Detail section formats every record, so this resets any gray set for an
            ' earlier row.
            Detail.BackColor = Color.White
        End If
    End Sub

End Class
