' Lays out a notice report on the ActiveReports section model and computes, for each record,
' combined city-state-zip lines, an upper-cased county and a formatted agency phone before the
' bound controls print. DataInitialize registers the calculated fields once, and FetchData fills
' them for every record, so registration must come first. ReportStart optionally hides a footer
' and resets a page counter. Each page footer then bumps that counter when formatted, and switches
' between front and back labels just before printing.
Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line119 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label120 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label126 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line134 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line136 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label138 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label139 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label140 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox23 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line107 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line111 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line113 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line114 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line135 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line133 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label291 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Fields added here have no source column; they exist only so FetchData can assign them and
    ''' text controls can bind to them by name.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_Default_ST113_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamAddress")
        Me.Fields.Add("HearingCityStateZipCode")
        Me.Fields.Add("LocalLegalAidCityStateZipCode")
        Me.Fields.Add("AgencyPhoneFormatted")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_Default_ST113_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Each address line merges three raw fields through the shared helper; the agency line
        ' below passes True as the last argument where these pass False.
        Me.Fields("FamAddress").Value = Utilities.FixCityStateZip(Me.Fields("FamCity").Value, Me.Fields("FamState").Value, Me.Fields("ZipCode").Value, False)
        Me.Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("HearingCity").Value, Me.Fields("HearingState").Value, Me.Fields("HearingZipCode").Value, False)
        Me.Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("LocalLegalAidCity").Value, Me.Fields("LocalLegalAidState").Value, Me.Fields("LocalLegalAidZipCode").Value, False)

        ' Overwrites County in place, so any control bound to County shows the upper-cased text.
        Me.Fields("County").Value = Me.Fields("County").Value.ToString().ToUpper()


        ' Concatenates the formatted phone, a space and the extension.
        Me.Fields("AgencyPhoneFormatted").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber") + " " & Me.Fields("AgencyExtension").Value
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, True)
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_Default_ST113_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' When the _FirstPageOnly parameter converts to True, Footer1 is hidden for the whole run.
        If CBool(Me.Parameters("_FirstPageOnly").Value) Then
            Me.Footer1.Visible = False
        End If
        ' Resetting here makes every run count from 1, even when the same report instance is run
        ' again.
        PageNumber = 0
    End Sub

    Private Sub PageFooter1_Format(sender As Object, e As EventArgs) Handles PageFooter1.Format
        ' The counter rises once per footer format, so the first page's footer shows 1, the second
        ' 2, and so on.
        PageNumber += 1
        lblPageNum.Value = PageNumber

    End Sub

    Private Sub PageFooter1_BeforePrint(sender As Object, e As EventArgs) Handles PageFooter1.BeforePrint
        ' Back labels appear from the second-to-last page onward. For example, with a page count
        ' of 5 the threshold is 4, so pages 4 and 5 show the back labels and pages 1 to 3 show the
        ' front label. Both values are parsed from the page info controls' text.
        If Convert.ToInt32(ReportInfoPageNum.Text) >= Convert.ToInt32(ReportInfoPageCnt.Text) - 1 Then
            lblback_1.Visible = True
            lblBack_2.Visible = True
            lblFront.Visible = False
        Else
            ' Every visibility flag is set on both branches, so a footer never keeps the state
            ' left by the previous page.
            lblback_1.Visible = False
            lblBack_2.Visible = False
            lblFront.Visible = True
        End If
    End Sub
End Class
