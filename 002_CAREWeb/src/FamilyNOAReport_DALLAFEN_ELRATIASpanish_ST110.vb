' Builds a Spanish-language ActiveReports section report whose layout controls are declared as
' fields here, and whose data events derive display values from the raw data source.
' DataInitialize registers three calculated fields once before any data is read, and FetchData
' then fills them for every record. FetchData also reformats the agency phone in place. The
' calculated fields must be registered first, or FetchData would have no field of that name to
' write to.
Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST110
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Controls are declared WithEvents so that Handles clauses can attach to their events.
    ''' </summary>
    Private WithEvents Line142 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtHearingAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingAddress2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label314 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Comments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Runs once before the first FetchData, so the three calculated field names are available when
    ''' each record is processed.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST110_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Fields.Add("CityStateZip")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST110_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Mailing line is the CityState text, one space, then the ZIP formatted by FormatField;
        ' DefaultIfEmpty passes an empty string instead of an empty source value into the
        ' concatenation and formatter.
        Fields("CityStateZip").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " &
                                                Utilities.FormatField(Utilities.DefaultIfEmpty(Fields("ZipCode").Value, ""), "ZipCode")
        ' Hearing and legal-aid lines both go through FixCityStateZip with the same False flag, so
        ' the two addresses are assembled the same way from separate city, state and ZIP columns.
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
        ' Overwrites the source field itself on each record, so anything reading AgencyPhone later
        ' sees the formatted value. Unlike the ZIP above, the raw value is passed without a
        ' DefaultIfEmpty wrapper.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")

    End Sub

End Class
