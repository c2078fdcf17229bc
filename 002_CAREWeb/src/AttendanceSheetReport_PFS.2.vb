' Defines an ActiveReports section report that holds its drawing controls and grouping sections as
' fields, and adds extra data fields before any data is read. The Line, Shape, TextBox, Label and
' Barcode fields are page controls. The GroupHeader and GroupFooter pairs are the sections that
' split the output into groups. Every field is declared WithEvents, so a method in the class can
' handle that control's events through a Handles clause. The one method responds to the report's
' DataInitialize event and registers five named fields in the report's Fields collection.
Partial Public Class AttendanceSheetReport_PFS
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Line fields draw straight rules on the page. Their numeric suffixes carry no meaning that
    ''' the code relies on. Renaming any control field breaks every Handles clause or other
    ''' reference that still uses the old name.
    ''' </summary>
    Private WithEvents Line501 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line502 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line503 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line504 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line505 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line506 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line529 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Box fields are Shape controls. They are declared as Shape rather than Line, so they draw an
    ''' outlined area instead of a single rule.
    ''' </summary>
    Private WithEvents Box530 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' TextBox fields show text that can change from record to record, for example through a
    ''' DataField binding. Label fields such as Label582 show a caption set on the control itself.
    ''' </summary>
    Private WithEvents Text573 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Text574 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Text581 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label582 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line583 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Text584 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label585 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label586 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Text587 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Box588 As GrapeCity.ActiveReports.SectionReportModel.Shape

    Private WithEvents Label589 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label592 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label595 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Box593 As GrapeCity.ActiveReports.SectionReportModel.Shape

    Private WithEvents Line594 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label601 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label602 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line604 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line606 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label607 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label608 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label609 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label610 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label611 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label612 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line620 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line621 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line625 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line626 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label670 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Text671 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label613 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label676 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label677 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Text532 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Text533 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Line537 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label539 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label557 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label558 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label669 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Text86 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Box675 As GrapeCity.ActiveReports.SectionReportModel.Shape

    Private WithEvents Line676 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line677 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label699 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Group sections come as a header and footer pair, and each header here has a matching footer
    ''' field. A GroupHeader starts a new group whenever the value of its grouping field changes
    ''' between records. The engine prints the matching footer when that group ends.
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

    ''' <summary>
    ''' The Barcode control renders its assigned value as machine-readable bars instead of plain
    ''' text.
    ''' </summary>
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode

    '=================================================================================
    Private Sub AttendanceSheetReport_PFS_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Fields.Add registers an unbound field that the data source does not fill. Its value must
        ' be assigned for each record, usually in FetchData, or the field stays empty. The engine
        ' raises DataInitialize once, before it reads records, so these fields already exist when
        ' the first record's values are assigned.
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("DayOfMonth")
        ' Field names are plain strings. A control bound to one of them, or code setting its
        ' value, must use exactly the same spelling. If the spelling differs, the control finds no
        ' registered field and prints nothing from this list.
        Me.Fields.Add("AgencyCityStateZip")
    End Sub
End Class
