' Formats and lays out a family notice report built on the ActiveReports section report model.
' DataInitialize registers four calculated address fields. FetchData then fills those fields for
' each record and also rewrites the agency phone and county fields in place. ReportStart resets
' the running page counter and may hide Footer2. After that, each page footer bumps the counter
' into lblPageNum and picks either the front label or the two back labels, based on where the page
' falls relative to the page count.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Front and back footer labels; PageFooter1_BeforePrint makes exactly one of the two sets
    ''' visible on each page.
    ''' </summary>
    Private WithEvents lblFront As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblBack_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblback_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line53 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPageNum As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Calculated fields must exist before FetchData runs so it can assign to them, and these names
    ''' must match the keys FetchData uses.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_Default_ST111_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("CityStateZip")
        Me.Fields.Add("LocalAgencyCityStateZip")
        Me.Fields.Add("HearingAgencyCityStateZip")
        Me.Fields.Add("AgencyCityStateZip")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_Default_ST111_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Overwrites AgencyPhone with the formatted number, a space and the extension, so an empty
        ' extension leaves the number followed by a trailing space.
        Me.Fields("AgencyPhone").Value = (Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber") & " ") & Utilities.DefaultIfEmpty(Me.Fields("AgencyExtension").Value, "")
        Me.Fields("County").Value = Me.Fields("County").Value.ToString.ToUpper
        ' The family, legal aid and hearing addresses all go through Utilities.FixCityStateZip
        ' with the same False flag, so the three lines share one format.
        Me.Fields("CityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("FamCity").Value, Me.Fields("FamState").Value, Me.Fields("ZipCode").Value, False)
        Me.Fields("LocalAgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("LocalLegalAidCity").Value, Me.Fields("LocalLegalAidState").Value, Me.Fields("LocalLegalAidZipCode").Value, False)
        Me.Fields("HearingAgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("HearingCity").Value, Me.Fields("HearingState").Value, Me.Fields("HearingZipCode").Value, False)
        ' The agency line is joined by hand instead, so an empty city and state produce ", "
        ' followed by a space and the formatted zip.
        Me.Fields("AgencyCityStateZip").Value = Utilities.DefaultIfEmpty(Me.Fields("AgencyCity").Value, "") & ", " & Utilities.DefaultIfEmpty(Me.Fields("AgencyState").Value, "") & " " & Utilities.FormatField(Me.Fields("AgencyZipCode").Value, "ZipCode")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_Default_ST111_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        ' When only the first page is requested, Footer2 is hidden for the whole run.
        If Me.Parameters("_FirstPageOnly").Value Then
            Me.Footer2.Visible = False
        End If
        ' Resetting to zero makes the first footer format display 1.
        PageNumber = 0

    End Sub

    Private Sub PageFooter1_Format(sender As Object, e As EventArgs) Handles PageFooter1.Format
        Me.PageNumber += 1
        Me.lblPageNum.Text = Me.PageNumber.ToString()

    End Sub

    Private Sub PageFooter1_BeforePrint(sender As Object, e As EventArgs) Handles PageFooter1.BeforePrint
        ' Pages numbered at or above the page count minus one, which are the last two pages, show
        ' the back labels. With 5 pages, pages 4 and 5 show lblback_1 and lblBack_2, while pages 1
        ' to 3 show lblFront. Both ReportInfo texts must parse as integers.
        If Convert.ToInt32(Me.ReportInfoPageNum.Text) >= Convert.ToInt32(Me.ReportInfoPageCnt.Text) - 1 Then
            Me.lblback_1.Visible = True
            Me.lblBack_2.Visible = True
            Me.lblFront.Visible = False
        Else
            Me.lblback_1.Visible = False
            Me.lblBack_2.Visible = False
            Me.lblFront.Visible = True
        End If
    End Sub

    Private Sub PageHeader1_Format(sender As Object, e As EventArgs) Handles PageHeader1.Format
    End Sub

End Class
