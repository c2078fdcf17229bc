Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST112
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

    Private Sub Header1_Format(sender As Object, e As EventArgs) Handles NOAHeader.Format

    End Sub

    ''' <summary>
    ''' These unbound fields must be declared here, before FetchData assigns them, or the Fields
    ''' lookups there would have nothing to set.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST112_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("CityStateZipCode")
        Me.Fields.Add("HearingCityStateZipCode")
        Me.Fields.Add("LocalLegalAidCityStateZipCode")

    End Sub

    ''' <summary>
    ''' This runs once per fetched record, so the combined lines are rebuilt for every family.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST112_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' CityState is defaulted to an empty string so a missing city still concatenates with the
        ' ZIP.
        Me.Fields("CityStateZipCode").Value = Utilities.DefaultIfEmpty(Me.Fields("CityState").Value, "") & " " & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")

        'Address seems to be screwed up, related to cities with a space in the name being truncated to the first space,
        'for example, LONG BEACH is 90804, but the system saves LONG in the city field, and 90804-1259 in the zipcode.
        'Process was updated July 26, 2018 to correct most situations.  If you see more situations
        'similar to the above, you can correct manually in the data by directing visiting the VBErrors table, and the 
        'app error listing in help desk with error code 13
        Me.Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("HearingCity").Value, Me.Fields("HearingState").Value, Me.Fields("HearingZipCode").Value, False)
        ' Legal aid uses the same repair routine and flag as the hearing address.
        Me.Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("LocalLegalAidCity").Value, Me.Fields("LocalLegalAidState").Value, Me.Fields("LocalLegalAidZipCode").Value, False)

        ' This overwrites the bound value in place, so any control bound to AgencyPhone prints the
        ' formatted number.
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
    End Sub


    ''' <summary>
    ''' This is set in ReportStart so the footer's visibility is fixed before any section is
    ''' formatted.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST112_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The parameter value must convert to Boolean, because CBool throws on text such as "abc".
        ' The footer is only ever hidden here, never shown again.
        If CBool(Parameters("_FirstPageOnly").Value) Then
            NOAFooter.Visible = False
        End If
    End Sub

End Class
