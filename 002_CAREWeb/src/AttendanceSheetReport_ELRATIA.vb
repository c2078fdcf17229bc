' Supplies the event code for a GrapeCity ActiveReports section report, a partial class whose
' layout controls and group sections are declared here as fields. The report engine calls the
' three handlers at set points. ReportStart runs before any data is read and sets whether a header
' is visible, using a report parameter. DataInitialize registers one extra field. FetchData then
' runs once per record to rewrite the phone values and fill that extra field. The field must be
' registered in DataInitialize before FetchData assigns to it.
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_ELRATIA
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Labels, lines and text boxes of the layout; WithEvents lets Handles clauses in this class
    ''' bind to their events, though none of the handlers here do.
    ''' </summary>
    Private WithEvents Label584 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label585 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line586 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line587 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text588 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line589 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label590 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label591 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label592 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label595 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label596 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label597 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label598 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label599 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text600 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text601 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text602 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line603 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text604 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text605 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label606 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label607 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label608 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label609 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label610 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text611 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text612 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text613 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label614 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label615 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label616 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label617 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label618 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label619 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label620 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text992 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label993 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text994 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label995 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text760 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text761 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Group header and footer sections; like any section, their Visible and other properties can
    ''' be set at run time, as ReportStart does for a header.
    ''' </summary>
    Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' Registers AgencyCityStateZip as a calculated field with no source column, so the data source
    ''' never fills it and FetchData must set it for every record; without this Add,
    ''' Fields("AgencyCityStateZip") in FetchData would name no registered field.
    ''' </summary>
    Private Sub AttendanceSheetReport_ELRATIA_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("AgencyCityStateZip")

    End Sub

    ''' <summary>
    ''' Runs once per record after the data source has filled Fields, so the values read here are
    ''' that record's raw columns, and the values written replace what any bound text box shows for
    ''' that record.
    ''' </summary>
    Private Sub AttendanceSheetReport_ELRATIA_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' Each phone value goes through Utilities.FormatField with the "PhoneNumber" format name
        ' and is written back to the same field, so the raw value is gone for the rest of this
        ' record.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")
        Fields("FamilyPhone").Value = Utilities.FormatField(Fields("FamilyPhone").Value, "PhoneNumber")
        ' Builds the single agency address line from the separate agency city, state and zip
        ' columns, passing False as the fourth argument for every record.
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)

    End Sub

    ''' <summary>
    ''' Runs before any record is fetched, so the visibility chosen here holds for the whole report.
    ''' </summary>
    Private Sub AttendanceSheetReport_ELRATIA_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' The _PrintSlipSheet parameter value is converted to Boolean on assignment; True shows
        ' ProviderIDHeader and False hides it.
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value

    End Sub

End Class
