' Builds a Spanish-language family notice report on the ActiveReports section engine, deriving
' display fields from each data row and managing page-level labels. DataInitialize registers the
' calculated fields, and FetchData fills them for every record from bound city, state, zip, county
' and agency phone values. ReportStart reads the first-page-only parameter and resets the shared
' PageNumber counter. The page footer's Format handler advances that counter, and its BeforePrint
' handler shows the back-page labels on the last two pages and the front label on all earlier
' ones.
Imports System
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls declared WithEvents so handlers can bind with Handles; of these, only
    ''' GroupFooter1 is changed by the code in this class.
    ''' </summary>
    Private WithEvents Text236 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrimaryParentAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line298 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label302 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line328 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Registers the calculated fields before any data is fetched, so that FetchData can assign
    ''' their values for each record.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_DefaultSpanish_ST113_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("FamAddress")
        Me.Fields.Add("HearingCityStateZipCode")
        Me.Fields.Add("LocalLegalAidCityStateZipCode")
        Me.Fields.Add("AgencyPhoneFormatted")

    End Sub

    ''' <summary>
    ''' Runs once per data row and rewrites the derived fields from that row's bound values before
    ''' the row is laid out.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_DefaultSpanish_ST113_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' The family, hearing and legal aid addresses each merge their city, state and zip parts
        ' with the final flag False, while the agency address below passes True.
        Me.Fields("FamAddress").Value = Utilities.FixCityStateZip(Me.Fields("FamCity").Value, Me.Fields("FamState").Value, Me.Fields("ZipCode").Value, False)
        Me.Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("HearingCity").Value, Me.Fields("HearingState").Value, Me.Fields("HearingZipCode").Value, False)
        Me.Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("LocalLegalAidCity").Value, Me.Fields("LocalLegalAidState").Value, Me.Fields("LocalLegalAidZipCode").Value, False)

        ' County is shown in upper case, so a county of "Dallas" prints as "DALLAS".
        Me.Fields("County").Value = Me.Fields("County").Value.ToString.ToUpper

        ' Both checks are evaluated because And does not short-circuit, which is harmless here
        ' since neither check can throw. If the extension is present, it is appended after one
        ' space, so a formatted phone followed by extension 204 ends in " 204"; if it is Nothing
        ' or DBNull, only the formatted phone is used.
        If Me.Fields("AgencyExtension").Value IsNot Nothing And Me.Fields("AgencyExtension").Value IsNot DBNull.Value Then
            Me.Fields("AgencyPhoneFormatted").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber") + " " + Me.Fields("AgencyExtension").Value
        Else
            Me.Fields("AgencyPhoneFormatted").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        End If
        'Agency Address
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, True)

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_DefaultSpanish_ST113_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' When the _FirstPageOnly parameter converts to True, the group footer is hidden for the
        ' whole run.
        If CBool(Me.Parameters("_FirstPageOnly").Value) Then
            GroupFooter1.Visible = False
        End If
        ' Resetting the counter here makes each run start numbering again, so the first footer
        ' Format shows 1.
        PageNumber = 0
    End Sub

    ''' <summary>
    ''' Each footer format raises the shared counter by one before writing it to lblPageNum, so the
    ''' label holds that page's number.
    ''' </summary>
    Private Sub PageFooter1_Format(sender As Object, e As EventArgs) Handles PageFooter1.Format
        PageNumber += 1
        Me.lblPageNum.Value = PageNumber
    End Sub

    Private Sub PageFooter1_BeforePrint(sender As Object, e As EventArgs) Handles PageFooter1.BeforePrint
        ' Back labels show when the page number is at least the page count minus one, which covers
        ' the last two pages. With 4 pages, pages 3 and 4 show lblback_1 and lblBack_2, while
        ' pages 1 and 2 show lblFront. The labels are set in both branches so that no earlier
        ' page's state carries over.
        If Convert.ToInt32(ReportInfoPageNum.Text) >= (Convert.ToInt32(ReportInfoPageCnt.Text) - 1) Then
            Me.lblback_1.Visible = True
            Me.lblBack_2.Visible = True
            Me.lblFront.Visible = False
        Else
            Me.lblback_1.Visible = False
            Me.lblBack_2.Visible = False
            Me.lblFront.Visible = True
        End If
    End Sub
End Class
