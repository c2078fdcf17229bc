#Region " =============== DETAILS ================ "
'
' Purpose:		This Report produces an Attendance Sheet for vision impared agencies.
'
#End Region


#Region " =============== ROUTINES ================ "
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Partial Public Class AttendanceSheetReport_Dortadex
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each report control is declared WithEvents so that its events can be bound with Handles
    ''' clauses in this class.
    ''' </summary>
    Private WithEvents Line625 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line626 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label670 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text671 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtScheduleStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label674 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label676 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label677 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label678 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line687 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line688 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line689 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Each GroupHeader is paired with a matching GroupFooter field, so a group's header and footer
    ''' sections can be handled separately.
    ''' </summary>
    Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramDisplayHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramDisplayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode

    ''' <summary>
    ''' These calculated fields must be added before any record is fetched, because FetchData
    ''' assigns their values by name. Fields that FetchData reads but that are not added here, such
    ''' as AgencyPhone or CalendarDate, are expected to come from the report's data source.
    ''' </summary>
    Private Sub AttendanceSheetReport_Dortadex_DataInitialize(sender As Object, e As System.EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("PaymentSpecialistName")
        Fields.Add("SpecialistName")
        Fields.Add("DayOfMonth")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ProviderAddress")
    End Sub

    Private Sub AttendanceSheetReport_Dortadex_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        'need to clean fields, do nots or action that can't be done during datainitialize, but before sorting
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        ' Each phone value is overwritten in place, so later sections and sorting see the
        ' formatted value rather than the raw one.
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")

        ' also some field need to be "fixed" with code
        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        ' Family and child names are built with the same FixName mode, 2, while the specialist
        ' name uses mode 0. The layout of the combined name depends on Utilities.FixName.
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)
        Fields("SpecialistName").Value = Utilities.FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, 0)

        ' Get day of month (1,2,..31) off of a date 
        Fields("DayOfMonth").Value = DatePart(DateInterval.Day, Fields("CalendarDate").Value)

        ' put the Agency 'city, State Zip' together
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        ' The parts are joined with single spaces and the & operator, which treats a Nothing value
        ' as an empty string. An empty ProviderAddress2 therefore leaves two spaces in a row, for
        ' example "12 Main St  Springfield" followed by the formatted zip code. Only the zip code
        ' passes through FormatField.
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " &
                                                    Fields("ProviderAddress2").Value & " " &
                                                    Fields("ProviderCity").Value & " " &
                                                    Utilities.FormatField(Fields("ProviderZipCode").Value, "ZipCode")
    End Sub

    'set the ProviderIDHeader visablity to match the "show Slip Sheets" check box.
    'The section MUST be visable in order to "print" or "view" even with it has 0 height.
    Private Sub AttendanceSheetReport_Dortadex_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart
        ' The _PrintSlipSheet parameter value is converted implicitly to a Boolean. Because this
        ' is set once at ReportStart, the same visibility applies to every ProviderIDHeader
        ' printed in the run.
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value
    End Sub

    ' Set Detail's background color to grey if there is no service
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' A txtHasService value of 0 marks a record with no service.
        If txtHasService.Value = 0 Then
            Detail.BackColor = System.Drawing.Color.LightGray
        Else
            ' Both branches set BackColor because the Detail section is formatted again for every
            ' record. Without resetting it to white, the grey from one record without service
            ' would carry over to every record after it.
            Detail.BackColor = System.Drawing.Color.White
        End If
    End Sub
End Class
#End Region
