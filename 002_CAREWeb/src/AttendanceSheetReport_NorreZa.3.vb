' Extends an ActiveReports section report that prints an attendance sheet, one detail row per
' fetched record, with the layout controls declared WithEvents so the handlers below can reach
' them. DataInitialize registers calculated fields, FetchData fills them for each record from the
' raw data fields and chooses which program header shows, ReportStart shows or hides the provider
' header once from a report parameter, and Detail.Format shades each printed row by its service
' flag. Option Strict Off lets the Object field values be compared and assigned to Boolean
' properties through implicit late-bound conversion.
Option Strict Off
Option Explicit On

Imports System.Web.UI
Imports CarewebGlobals.DataManagementGlobals.ddlIDFieldNames
Imports CAREWeb.CAREGlobals

Partial Public Class AttendanceSheetReport_NorreZa
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Bound value read in Detail_Format, where zero marks a family row with no service.
    ''' </summary>
    Private WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Paired with ProgramHeader_2; FetchData keeps exactly one of the two visible for each record.
    ''' </summary>
    Private WithEvents ProgramHeader_1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramHeader_2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line69 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line70 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line71 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line72 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line73 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line74 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line75 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line76 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line68 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line77 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProgramGroupCodeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line41 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line78 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line79 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line80 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line82 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line81 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line83 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Shown only on rows that Detail_Format grays out.
    ''' </summary>
    Private WithEvents lblNoService As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Fields must be added here, before any FetchData, because FetchData assigns them by name;
    ''' fields it only reads or overwrites in place come from the data source.
    ''' </summary>
    Private Sub AttendanceSheetReport_NorreZa_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("DayOfMonth")
        Fields.Add("AgencyCityStateZip")

    End Sub

    Private Sub AttendanceSheetReport_NorreZa_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Overwrites the bound phone value in place with its formatted text, so later reads see
        ' the formatted form.
        Me.Fields("FamilyPhone").Value = Utilities.FormatField(Me.Fields("FamilyPhone").Value, "PhoneNumber")
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        ' Builds "last, first", so a last name Smith and first name Ana give "Smith, Ana".
        Me.Fields("ChildName").Value = Me.Fields("ChildLastName").Value & ", " & Me.Fields("ChildFirstName").Value
        ' Takes only the day number of the calendar date, so a date on the 15th gives 15; CDate
        ' throws if the value cannot be read as a date.
        Me.Fields("DayOfMonth").Value = DatePart(DateInterval.Day, CDate(Fields("CalendarDate").Value), , )
        ' The final False is passed through to the shared helper unchanged.
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)

        ' The header choice is made per record, so it can switch as records change between program
        ' groups.
        If Me.Fields("IsPDPSProgramGroup").Value = True Then
            Me.ProgramHeader_1.Visible = True
            Me.ProgramHeader_2.Visible = False
        Else
            Me.ProgramHeader_2.Visible = True
            Me.ProgramHeader_1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Runs once before any data is fetched, so the provider header's visibility holds for the
    ''' whole run.
    ''' </summary>
    Private Sub AttendanceSheetReport_NorreZa_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The parameter value is converted implicitly to the Boolean Visible property.
        Me.ProviderIDHeader.Visible = Me.Parameters("_PrintSlipSheet").Value
    End Sub

    ''' <summary>
    ''' Format fires for each detail row after its fields are bound; both branches set the color and
    ''' label because the same section is reused, so a gray row would otherwise carry over to the
    ''' rows after it.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        'If the family has no service, gray the background.
        If txtHasService.Value = 0 Then
            Me.Detail.BackColor = System.Drawing.Color.LightGray
            Me.lblNoService.Visible = True
        Else
            Me.Detail.BackColor = System.Drawing.Color.White
            Me.lblNoService.Visible = False
        End If

    End Sub

End Class
