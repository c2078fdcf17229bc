' Builds a family notice-of-action section report by adding calculated fields when data
' initializes, filling them for each record as it is fetched, and hiding the notice footer at
' report start when the first-page-only parameter is set. Option Strict Off lets the parameter
' value below be tested directly as a Boolean.
Option Strict Off
Option Explicit On

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupCounterFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' Handles the notice header's Format event but does nothing, so the header prints as laid out.
    ''' </summary>
    Private Sub Header1_Format(sender As Object, e As EventArgs) Handles NOAHeader.Format

    End Sub

    ''' <summary>
    ''' Registers the three combined address fields before any record is read, so that FetchData can
    ''' assign them by name.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST112_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("CityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST112_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' An empty city-state falls back to "", so a record with only a zip code still gets a
        ' leading space before the formatted zip.
        Me.Fields("CityStateZipCode").Value = Utilities.DefaultIfEmpty(Me.Fields("CityState").Value, "") & " " & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
        ' Both the hearing and legal-aid addresses go through the same helper with the same False
        ' flag, so the two lines are built alike.
        Me.Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("HearingCity").Value, Me.Fields("HearingState").Value, Me.Fields("HearingZipCode").Value, False)
        Me.Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("LocalLegalAidCity").Value, Me.Fields("LocalLegalAidState").Value, Me.Fields("LocalLegalAidZipCode").Value, False)
        ' Overwrites the bound phone value in place for each record, so anything bound to
        ' AgencyPhone shows the formatted number.
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST112_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' ReportStart runs before any page is rendered, so the footer stays hidden for the whole
        ' run. The parameter value must convert to Boolean, or the test throws.
        If Me.Parameters("_FirstPageOnly").Value Then
            Me.NOAFooter.Visible = False
        End If
    End Sub
End Class
