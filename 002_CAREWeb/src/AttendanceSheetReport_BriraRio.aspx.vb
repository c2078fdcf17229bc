' Builds an ActiveReports section report that prints attendance sheets, with its layout controls
' and group sections held as WithEvents fields so this class can handle their events. When data
' binding starts, three unbound calculated fields are registered. Then, for each fetched record,
' the specialist phone is rewritten and the family, child and specialist names are built from
' their first and last name columns into those calculated fields. At report start, a parameter
' decides whether the provider header appears. As each detail row is formatted, its background is
' shaded to mark days without service or holidays.
Imports CAREData
Imports GrapeCity.ActiveReports
Imports System.Data.SqlClient
Imports System.Drawing
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class AttendanceSheetReport_BriraRio
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label585 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line586 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Seven per-weekday text boxes, ordered here as Sunday, Tuesday, Thursday, Saturday, Monday,
    ''' Wednesday, Friday.
    ''' </summary>
    Private WithEvents txtRegSun As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegTue As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegThu As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegSat As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegMon As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegWed As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegFri As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label464 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label465 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label466 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label467 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label468 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label469 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label470 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box478 As Global.GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box479 As Global.GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label496 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line611 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line501 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line502 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line503 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line504 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line505 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line506 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSpecialistPhone As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label613 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label616 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line617 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line618 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line622 As Global.GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label623 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label624 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label625 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label626 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label627 As Global.GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Header and footer pairs for the report's grouping levels, declared WithEvents so their
    ''' section events can be handled here, as Detail_Format does for the detail section.
    ''' </summary>
    Private WithEvents SortByLastNameHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByLastNameFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByFirstNameHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFirstNameFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildLastNameHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildLastNameFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildFirstNameHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildFirstNameFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramDisplayHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramDisplayFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleYearHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleYearFooter As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' Runs before any record is fetched, so the three names added here exist as calculated fields
    ''' with no source column by the time FetchData assigns them for each record.
    ''' </summary>
    Private Sub AttendanceSheetReport_BriraRio_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize

        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")

    End Sub

    Private Sub AttendanceSheetReport_BriraRio_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData

        ' Overwrites the bound phone value in place with its formatted form, then two spaces and
        ' the extension, so one text box shows both; an empty extension still leaves the trailing
        ' spaces.
        Me.Fields("SpecialistPhone").Value = Utilities.FormatField(Me.Fields("SpecialistPhone").Value, "PhoneNumber") + "  " & Me.Fields("SpecialistExtension").Value
        ' Family and child names pass 2 as FixName's third argument while the specialist passes 0,
        ' so each kind of name is built with its own argument from the same first and last
        ' columns.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0)

    End Sub

    Private Sub AttendanceSheetReport_BriraRio_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart

        ' Visibility is set once here, before any section renders, so the _PrintSlipSheet
        ' parameter, converted with CBool, applies to the provider header for the whole run.
        ProviderIDHeader.Visible = CBool(Me.Parameters("_PrintSlipSheet").Value)

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        ' Or, unlike OrElse, evaluates both sides, so the calendar date is always converted and
        ' checked for a holiday even when HasService is 0. For example, HasService = 1 on an
        ' ordinary date stays white, while HasService = 0 turns gray whatever the date.
        If txtHasService.Value = 0 Or Utilities.IsHoliday(CDate(txtCalendarDate.Value)) Then
            Detail.BackColor = Color.LightGray
        Else
            ' Reset on every row because the same detail section formats each record; without this
            ' branch, one gray row would leave every following row gray.
            Detail.BackColor = Color.White
        End If

    End Sub
End Class
