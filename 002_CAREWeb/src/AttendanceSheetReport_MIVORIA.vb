' Fills an attendance-sheet section report: calculated fields are registered when data
' initializes, then filled for every fetched record from raw name, address, phone and date columns
' plus the _DueDate parameter. A slip-sheet parameter read at report start decides whether the
' provider-level header section prints, and each detail row is shaded by whether its record has
' service. The report engine drives all of this through the events handled below.
Imports System.Web.Mvc
Imports GrapeCity.ActiveReports
Imports System.Drawing

Partial Public Class AttendanceSheetReport_MIVORIA
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Designer-placed labels, lines, shapes and a barcode; WithEvents only lets handlers attach,
    ''' and no handler in this class uses these controls.
    ''' </summary>
    Private WithEvents Label607 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label608 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label609 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label610 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label611 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label613 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label614 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label615 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label616 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label619 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line620 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line621 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line622 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line623 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line624 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line625 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line626 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label670 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text671 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line676 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line679 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text680 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box682 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box684 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' Grouping sections declared as header and footer pairs; which of them prints depends on the
    ''' layout and on code such as the slip-sheet switch below.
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
    Private WithEvents ScheduleMonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleMonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode

    Private Sub AttendanceSheetReport_MIVORIA_DataInitialize(sender As Object, eArgs As EventArgs) Handles Me.DataInitialize

        ' These names have no source column, so they must be added here before any FetchData
        ' writes to them; FetchData fills them on each record.
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("SpecialistName")
        Fields.Add("AttendanceSheetMonth")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ReceivedBy")

    End Sub

    Private Sub AttendanceSheetReport_MIVORIA_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' Each formatted value overwrites its own field, so later reads of AgencyPhone,
        ' ProviderPhone or ProviderZipCode on this record see the formatted text, not the raw
        ' value.
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        Me.Fields("ProviderPhone").Value = Utilities.FormatField(Me.Fields("ProviderPhone").Value, "PhoneNumber")
        ' Family and child names are built with mode 2 while the specialist name uses mode 0, so
        ' changing one mode does not affect the others.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0)
        ' The month heading takes the month name as given and only the year from CalendarDate; for
        ' example, FullMonthName "March" with a CalendarDate of 3/15/2024 gives "March 2024".
        Me.Fields("AttendanceSheetMonth").Value = String.Format("{0} {1}", Me.Fields("FullMonthName").Value, DatePart(DateInterval.Year, Convert.ToDateTime(Me.Fields("CalendarDate").Value.ToString())).ToString())
        ' City, state and zip are combined into one display field, passing False as the last
        ' FixCityStateZip argument.
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)
        Me.Fields("ProviderZipCode").Value = Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")

        ' Starts empty so the received-by line still prints its label, with no date after it, when
        ' no due date is supplied.
        Dim m_DueDate As String = ""
        ' The parameter is parsed only when it is present and not an empty string.
        If Me.Parameters("_DueDate").Value IsNot Nothing _
            And Me.Parameters("_DueDate").Value <> "" Then
            ' The parameter text is parsed and shown as a short date in the server's culture, so
            ' "2024-04-10" would print as "4/10/2024" under US settings.
            Dim m_ScheduleDueDate As DateTime = Convert.ToDateTime(Me.Parameters("_DueDate").Value.ToString())
            m_DueDate = m_ScheduleDueDate.ToShortDateString()
        End If

        ' Rebuilt on every record, but it depends only on the parameter, so every record shows the
        ' same date.
        Me.Fields("ReceivedBy").Value = "Must Be Received by: " & m_DueDate

    End Sub

    Private Sub AttendanceSheetReport_MIVORIA_ReportStart(sender As Object, eArgs As EventArgs) Handles Me.ReportStart
        ' The parameter is converted with CBool, so a value such as "True" shows the provider
        ' header and "False" hides it for the whole run.
        ProviderIDHeader.Visible = CBool(Me.Parameters("_PrintSlipSheet").Value)
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        ' Rows whose service flag is 0 are shaded; the White branch is needed because the same
        ' Detail section formats every row and would otherwise keep the gray of an earlier row.
        If txtHasService.Value = 0 Then
            Detail.BackColor = Color.LightGray
        Else
            Detail.BackColor = Color.White
        End If

    End Sub

End Class
