' Lays out a GrapeCity ActiveReports section report from labels, text boxes and lines, and shapes
' each bound record before it is printed. At data initialization it registers three calculated
' fields. FetchData then fills those fields for every record from the raw city, state and zip
' columns, and rewrites AgencyPhone in place. DataInitialize must run before FetchData so the
' calculated fields exist when they are assigned. At report start the _FirstPageOnly parameter
' decides whether NOAFooter is shown.
Partial Public Class FamilyNOAReport_DALLAFEN_VALSATRO_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declaring the controls WithEvents lets this class bind handlers to their events with Handles
    ''' clauses.
    ''' </summary>
    Private WithEvents Label149 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox51 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox52 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox53 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox54 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox55 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox56 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label150 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label152 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line48 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line49 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line50 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label153 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label154 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label155 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox57 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox58 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox59 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox60 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox61 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox62 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label156 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label157 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label158 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line51 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line52 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line54 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line55 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line56 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line57 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line58 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line59 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private Sub FamilyNOAReport_DALLAFEN_VALSATRO_ST112_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        ' These names are not bound data columns; they are added here so FetchData can write
        ' combined values into them.
        Fields.Add("CityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_VALSATRO_ST112_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' Joins CityState, a literal space and the ZipCode formatted by Utilities.FormatField, so
        ' the space separator is present even when CityState is empty.
        Fields("CityStateZipCode").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        ' The hearing and legal aid addresses are built from three separate columns by
        ' Utilities.FixCityStateZip, each with the same False argument.
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
        ' Overwrites the bound AgencyPhone value with its formatted form, so any control using
        ' this field prints the formatted number.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_VALSATRO_ST112_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        ' The parameter's value is used directly as the condition, and because ReportStart fires
        ' once per run, the footer is hidden for the whole report.
        If Parameters("_FirstPageOnly").Value Then
            NOAFooter.Visible = False
        End If
    End Sub

End Class
