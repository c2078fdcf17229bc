' Extends a section report to adjust its output and derive display fields before rendering. At
' report start it hides the footer section when the "_FirstPageOnly" parameter is set. During data
' initialization it registers three calculated fields. For each fetched record it fills those
' fields by joining address parts, and it rewrites the agency phone field in place. The three
' calculated fields must be added before any fetch assigns them.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf.Section



Partial Public Class FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls declared WithEvents so that event handlers can be bound to them.
    ''' </summary>
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private Sub FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST112_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The parameter value is an Object converted to Boolean for the test, so it must hold
        ' something convertible, such as True or "True". Any other value, including a missing flag
        ' read as false, leaves the footer visible.
        If Parameters("_FirstPageOnly").Value Then
            NOAFooter.Visible = False
        End If
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST112_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These are unbound calculated fields with no source column; FetchData assigns them for
        ' every record.
        Fields.Add("CityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST112_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' An empty CityState is replaced by "", so the result still begins with the joining space.
        ' For example, an empty city and a zip formatted as "75201" yield " 75201".
        Fields("CityStateZipCode").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        ' Hearing and local legal aid addresses go through the same helper with the same False
        ' flag, so both lines come out in one format.
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
        ' The formatted value overwrites the raw one, so every control bound to AgencyPhone shows
        ' the formatted text for the current record.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
    End Sub

End Class
