' Defines an ActiveReports section report that prints attendance sheets from records carrying
' agency, provider, family, child and calendar-date fields. DataInitialize registers extra unbound
' fields once, before any record is read, and FetchData then fills them for each record from the
' bound fields. ReportStart sets a header's visibility from a report parameter before output
' begins, and Detail_Format shades each detail row as it is laid out. Option Strict Off is what
' lets the code assign, convert and compare the Object-typed field and control values without
' explicit casts.
Option Strict Off
Option Explicit On
Partial Public Class AttendanceSheetReport_QUADELIO
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label693 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line694 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line695 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line696 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line697 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line698 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label708 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Text709 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Line710 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line713 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line715 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line716 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line748 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Text749 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Line751 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label752 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label601 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label611 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label612 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label613 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label619 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label607 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label608 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label609 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label614 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label616 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label714 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Box712 As GrapeCity.ActiveReports.SectionReportModel.Shape

    Private WithEvents Label700 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label701 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label702 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label703 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label704 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label770 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label772 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Header and footer pairs for each grouping level; they are declared WithEvents so their
    ''' section events can be handled in this class.
    ''' </summary>
    Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ProviderZipCodeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ProviderZipCodeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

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

    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode

    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label600 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line

#Region " DataInitialize "

    ''' <summary>
    ''' Runs once before the first record is fetched; each name added here becomes an unbound field
    ''' that the data source does not supply, so FetchData must set it for every record.
    ''' </summary>
    Private Sub AttendanceSheetReport_QUADELIO_DataInitialize(sender As Object, e As System.EventArgs) Handles Me.DataInitialize

        '  This report uses calculated fields in order to display formatted values.

        Me.Fields.Add("FamilyName")
        ' The name fields are filled in FetchData from the separate first and last name fields.
        Me.Fields.Add("ChildName")
        ' Receives only the day number of each record's calendar date.
        Me.Fields.Add("DayOfMonth")
        ' The combined city, state and zip strings are built per record so a single field can be
        ' grouped on or shown.
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("ProviderCityStateZip")

    End Sub

#End Region

#Region " FetchData "

    ''' <summary>
    ''' Runs once per record, after the bound fields hold that record's values and before grouping
    ''' and layout use them; every calculated field registered in DataInitialize is recomputed here,
    ''' so no value carries over from the previous record.
    ''' </summary>
    Private Sub AttendanceSheetReport_QUADELIO_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        '  Format & combine various fields so they can be used as either
        '  Sort or Group by fields as well as displayed on the report.

        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        ' The phone fields are overwritten in place rather than copied to new fields, so every
        ' control bound to them shows the formatted result.
        Me.Fields("ProviderPhone").Value = Utilities.FormatField(Me.Fields("ProviderPhone").Value, "PhoneNumber")

        ' Family and child names both pass the same mode argument, 2, so they are combined the
        ' same way.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        ' The child name is built from its own first and last name fields, separately from the
        ' family name.
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)

        ' CDate throws if the date field holds a value that cannot be converted, which stops the
        ' report; for a date on the 17th of a month, DatePart with DateInterval.Day gives 17, so
        ' days always fall in the range 1 to 31.
        Me.Fields("DayOfMonth").Value = DateAndTime.DatePart(DateInterval.Day, CDate(Me.Fields("CalendarDate").Value))

        ' Agency and provider addresses pass the same False flag, so both are combined in the same
        ' style.
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)
        ' The provider address is combined from the provider's own city, state and zip fields.
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)

    End Sub

#End Region

#Region " ReportStart "

    ''' <summary>
    ''' Runs once before any data is fetched, so the visibility chosen here holds for every group
    ''' instance in the run.
    ''' </summary>
    Private Sub AttendanceSheetReport_QUADELIO_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart

        '  Show or hide the provider's receipt page depending on the parameter
        '  this provides some data entry flexibility as well as a waste minimizing option.

        Me.ProviderIDHeader.Visible = CBool(Me.Parameters("_PrintSlipSheet").Value)

        ' This is set at report start, before the document is produced.
        Me.Document.Printer.PrinterName = ""

    End Sub

#End Region

#Region " Detail_Format "

    ''' <summary>
    ''' Fires for every detail row before it is rendered; with Option Strict Off, the textbox value
    ''' is compared to 0 through late binding.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As System.EventArgs) Handles Detail.Format

        '  Shade the lines of the report so it's not so "busy" and there's
        '  less opportunity for mistakes.

        If txtHasService.Value = 0 Then
            ' A row whose value equals 0 is drawn on light gray.
            Me.Detail.BackColor = System.Drawing.Color.LightGray
        Else
            ' The white branch is needed because BackColor stays on the shared Detail section
            ' between rows; without it, one gray row would leave every later row gray as well.
            Me.Detail.BackColor = System.Drawing.Color.White
        End If

    End Sub

#End Region

End Class
