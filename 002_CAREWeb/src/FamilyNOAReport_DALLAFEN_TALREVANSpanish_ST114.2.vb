' Fills calculated address fields and reformats phone and address fields for an ActiveReports
' section report. When the data pass begins, three calculated field names are registered. As each
' record is fetched, those fields are filled from the record's raw city, state and zip columns,
' and the agency phone and address fields are rewritten through the shared Utilities helpers.
' Before any data is read, a report parameter decides whether GroupFooter1 is hidden. The controls
' declared here use WithEvents, so handlers with a Handles clause can bind to their events.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents is what lets a Handles clause on one of these controls attach to its events. A
    ''' control declared without it cannot be named in a Handles clause.
    ''' </summary>
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line31 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox20 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox22 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private Sub GroupFooter1_Format(sender As Object, e As System.EventArgs) Handles GroupFooter1.Format

    End Sub

    ''' <summary>
    ''' ActiveReports raises DataInitialize once, before the first FetchData. The FetchData handler
    ''' assigns to these three names, so they must exist in the Fields collection before that
    ''' handler runs.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST114_DataInitialize(sender As Object, e As System.EventArgs) Handles Me.DataInitialize
        Fields.Add("CityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")
    End Sub

    ''' <summary>
    ''' Runs once per record, before that record's sections are formatted. Values written to Fields
    ''' here are therefore the ones that bound controls display for the record.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST114_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' The literal space is always inserted between the two parts. An empty city/state value
        ' still produces a leading space before the formatted zip, and an empty zip leaves a
        ' trailing space.
        Fields("CityStateZipCode").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        ' Unlike the mailing line, the hearing and legal aid lines are built from three separate
        ' city, state and zip columns. Both pass False as the fourth argument to the same helper,
        ' so they stay consistent with each other.
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)

        ' Reformat dynamic fields. 
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        ' Like AgencyPhone, this writes to a field named after source data rather than to one
        ' registered in DataInitialize. Any control bound to that name shows the rebuilt text.
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
    End Sub

    ''' <summary>
    ''' ReportStart fires before data is read or any section is formatted. A visibility change made
    ''' here therefore applies to every instance of the footer.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST114_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart
        ' CBool accepts a Boolean or a convertible value such as the text "True" or "False". A
        ' value it cannot convert raises InvalidCastException and stops the report from running.
        If CBool(Parameters("_FirstPageOnly").Value) = True Then
            ' The footer is only ever hidden here and never set back to visible. When the
            ' parameter is False, the footer keeps whatever visibility it already has.
            GroupFooter1.Visible = False
        End If

    End Sub

End Class
