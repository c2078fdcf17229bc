' Builds a Spanish-language notice report that adds combined city, state and ZIP display fields
' and reformats the agency phone for each record. DataInitialize registers the three combined
' fields before any record is read. FetchData then fills them from the source columns on every
' row. ReportStart can hide the NOA footer when the report runs for its first page only.
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupCounterFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST112_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' These calculated fields do not come from the data source, and FetchData writes to them
        ' by these exact names, so a rename here must also be made there and in any control bound
        ' to them.
        Fields.Add("CityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST112_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' The applicant line is built differently from the hearing and legal aid lines: CityState
        ' arrives as one column, so only the ZIP is formatted and appended after a single space.
        Fields("CityStateZipCode").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)

        ' AgencyPhone is overwritten in place, so the raw value is no longer available for the
        ' rest of this record's processing.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST112_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' The parameter value is converted implicitly to Boolean; when it is true only the NOA
        ' footer is hidden, and every other section still renders.
        If Parameters("_FirstPageOnly").Value Then
            NOAFooter.Visible = False
        End If

    End Sub

End Class
