' Declares the controls and grouping sections of a GrapeCity ActiveReports section report. When
' the report initializes its data, it also registers six extra field names in the report's Fields
' collection. Every control and section is held as a Private WithEvents field, so handlers in this
' partial class can attach to its events through Handles clauses. The only runtime logic is the
' DataInitialize handler, which ActiveReports raises before it starts reading records. Because of
' that order, the added names exist before any control binding or per-record code looks them up.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Drawing
Partial Public Class AttendanceSheetReport_LANTEMEX
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Designer"
    ''' <summary>
    ''' Each declaration is Private WithEvents, which is what allows a Handles clause in this class
    ''' to refer to it. Renaming a field or changing its type therefore has to be done together with
    ''' every Handles clause or other reference that uses it, or the class will not compile.
    ''' </summary>
    Private WithEvents Line583 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label585 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line586 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line590 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label591 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line592 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label593 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line594 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line596 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The TextBox fields among these declarations are the controls that can show bound or computed
    ''' values. The Label, Line and Shape fields around them are drawing and caption elements.
    ''' </summary>
    Private WithEvents txtTimeSheetID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label608 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderName_Header As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderAddress_Header As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderCityStateZip_Header As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label562 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label565 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label566 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label570 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label531 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label536 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line537 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line538 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label539 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label542 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box544 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line548 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line549 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label550 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label551 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label553 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label554 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label555 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label556 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label557 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label558 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line571 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line572 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lbl599 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line601 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line602 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label605 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Nine GroupHeader and GroupFooter pairs follow. In a section report, the nesting of groups
    ''' comes from the order of the sections in the report's Sections collection, not from the order
    ''' of these field declarations. Reordering these lines alone therefore does not change how
    ''' records are grouped.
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
    ''' <summary>
    ''' ReportInfo is an ActiveReports control that prints report-level details through a format
    ''' string, such as page numbers or the run date and time. It does not need a bound data field.
    ''' </summary>
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' The Barcode control draws its text value as a barcode symbol. Nothing in this class assigns
    ''' that value.
    ''' </summary>
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
#End Region

    ''' <summary>
    ''' Runs once, before data fetching begins, which is the point at which ActiveReports expects
    ''' unbound fields to be added. Fields added this way are not read from a data source column;
    ''' their values have to be supplied for each record. This handler only registers the names and
    ''' assigns no values.
    ''' </summary>
    Private Sub AttendanceSheetReport_LANTEMEX_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' Each call adds one named entry to the report's Fields collection. The six names here
        ' become available to any control whose DataField uses the same name.
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("AccountantName")
        Me.Fields.Add("AgencyCityStateZip")
        ' These names must be spelled identically wherever they are bound or given values. A name
        ' that differs elsewhere refers to a field that was never registered here.
        Me.Fields.Add("ProviderAddressFormatted")
    End Sub
End Class
