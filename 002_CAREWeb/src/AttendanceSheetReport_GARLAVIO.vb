' Defines a GrapeCity ActiveReports section report as a partial class, holding references to its
' drawn lines, shapes, labels, text boxes, a barcode and a set of group header and footer
' sections. Its one method runs when the report starts to initialize its data. It registers four
' named fields in the report's Fields collection. Those names then exist before any record is
' fetched or any control bound to them is rendered.
Partial Public Class AttendanceSheetReport_GARLAVIO
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each control is declared WithEvents, so a method of this class can attach to its events,
    ''' such as Format or BeforePrint, with a Handles clause instead of AddHandler. Renaming or
    ''' removing one of these fields breaks every Handles clause that names it.
    ''' </summary>
    Private WithEvents Line505 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line506 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box530 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text581 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label582 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line583 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label586 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text587 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label595 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box593 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line594 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label600 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label601 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line603 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line604 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line606 As GrapeCity.ActiveReports.SectionReportModel.Line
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
    Private WithEvents Label633 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box665 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label677 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label678 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line689 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line690 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label691 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label694 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label695 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Group sections come in header and footer pairs. A group breaks wherever its header's
    ''' DataField value changes between consecutive records. The engine does not sort the data, so
    ''' records must already arrive ordered by the group keys, outermost first, or the same key
    ''' splits into several groups.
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
    ''' Barcode1 renders the value it receives, either through its DataField binding or assigned
    ''' text, as a barcode symbol. That value must suit the chosen symbology, or the symbol cannot
    ''' be drawn as intended.
    ''' </summary>
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode

    ''' <summary>
    ''' Handles DataInitialize, which ActiveReports raises once per run before the first record is
    ''' read. Adding the fields here makes them exist before FetchData fires for any record.
    ''' </summary>
    Private Sub AttendanceSheetReport_GARLAVIO_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Each call adds a field with no value of its own. It holds whatever is assigned to it
        ' later, typically once per record in FetchData. A control whose DataField matches the
        ' name exactly shows that value.
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("SpecialistName")
        ' After this line the collection holds these four added names. They appear alongside
        ' whatever fields the bound data source supplies, so a name that also matches a data
        ' source column should not be reused here.
        Fields.Add("AttendanceSheetMonth")
    End Sub

End Class
