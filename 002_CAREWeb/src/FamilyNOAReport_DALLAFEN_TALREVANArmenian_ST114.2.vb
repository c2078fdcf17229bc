' Lays out a GrapeCity ActiveReports section report and prepares its data. The declared labels,
' text boxes, lines and check boxes make up the printed layout. The event handlers run in the
' engine's order: DataInitialize registers three calculated fields, and then FetchData fills those
' fields for each record, along with reformatting some bound fields in place. ReportStart can hide
' the group footer through a report parameter. The calculated field names in DataInitialize must
' match the names FetchData writes, because both handlers share the report's Fields collection.
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declaring the layout controls WithEvents lets handlers in this class attach to their events
    ''' with Handles clauses.
    ''' </summary>
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line31 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox20 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Line34 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label261 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label262 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' This runs before any record is fetched, so the calculated fields exist by the time FetchData
    ''' assigns to them. Each name added here must match one that FetchData writes.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST114_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' This field holds the combined city/state text and formatted ZIP code of the main
        ' address.
        Fields.Add("CityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")
    End Sub

    ''' <summary>
    ''' The engine raises this once per record after loading the bound fields. Each assignment reads
    ''' raw field values and stores display-ready text, so layout controls bound to these names show
    ''' formatted output.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST114_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' If CityState is empty, DefaultIfEmpty supplies "" instead. The result then starts with
        ' the single space. For example, an empty CityState with a ZipCode that formats to Z gives
        ' " Z".
        Fields("CityStateZipCode").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        ' The hearing address is combined from three separate fields by the same helper used for
        ' the legal aid and agency addresses, each call with False as the last argument.
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        ' This uses the same helper and argument pattern as the hearing address, applied to the
        ' local legal aid city, state and ZIP fields.
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
        ' The AgencyPhone field is overwritten in place, so controls bound to it show the
        ' formatted number. Each record starts from its own freshly fetched raw value, so the
        ' value is formatted once per record and not on top of an earlier result.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        ' This writes the agency address into AgencyCityStateZip, which DataInitialize does not
        ' add. The field therefore has to be supplied by the data source for this assignment to
        ' find it.
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
    End Sub

    ''' <summary>
    ''' This runs once before any data is processed, so the visibility set here holds for the whole
    ''' run.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST114_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' CBool turns the parameter value into a Boolean. A value it cannot convert, such as
        ' non-numeric text other than "True" or "False", raises InvalidCastException and stops the
        ' report.
        If CBool(Parameters("_FirstPageOnly").Value) Then
            ' When the flag is set, the footer and everything in it is left out of every group's
            ' output.
            GroupFooter1.Visible = False
        End If
    End Sub
End Class
