' Fills a Spanish family notice report with computed address and phone fields, and runs its page
' footer. DataInitialize registers four unbound fields. FetchData then fills them for each record
' and reformats some bound fields. The footer handlers number the pages and switch between front
' and back labels. ReportStart must run before any footer is formatted, because it resets the
' shared PageNumber counter that the footer increments.
Imports Newtonsoft.Json
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Export.Word
Imports GrapeCity.ActiveReports.SectionReportModel
Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label311 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label312 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label313 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox22 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox23 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box11 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' These four fields have no data source, so they are registered here before FetchData indexes
    ''' them by name and assigns their values.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_DefaultSpanish_ST111_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("CityStateZip")
        Me.Fields.Add("LocalAgencyCityStateZip")
        Me.Fields.Add("HearingAgencyCityStateZip")
        Me.Fields.Add("AgencyCityStateZip")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_DefaultSpanish_ST111_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' The extension is added after a space even when it is empty, so a record with no
        ' extension gets the formatted number plus one trailing space.
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber") & " " & Utilities.DefaultIfEmpty(Me.Fields("AgencyExtension").Value, "")

        ' A database null becomes an empty string here, but County must not be Nothing for any
        ' record.
        Me.Fields("County").Value = Me.Fields("County").Value.ToString().ToUpper()
        Me.Fields("CityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("FamCity").Value, Me.Fields("FamState").Value, Me.Fields("ZipCode").Value, False)
        Me.Fields("LocalAgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("LocalLegalAidCity").Value, Me.Fields("LocalLegalAidState").Value, Me.Fields("LocalLegalAidZipCode").Value, False)
        Me.Fields("HearingAgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("HearingCity").Value, Me.Fields("HearingState").Value, Me.Fields("HearingZipCode").Value, False)
        ' This value is built by hand rather than through FixCityStateZip. City Austin and state
        ' TX give "Austin, TX " followed by the formatted zip, and an empty city still leaves the
        ' leading comma.
        Me.Fields("AgencyCityStateZip").Value = Utilities.DefaultIfEmpty(Me.Fields("AgencyCity").Value, "") & ", " & Utilities.DefaultIfEmpty(Me.Fields("AgencyState").Value, "") & " " & Utilities.FormatField(Me.Fields("AgencyZipCode").Value, "ZipCode")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_Default_ST111_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' When _FirstPageOnly converts to True, Footer2 is hidden. CBool throws if the value is a
        ' string it cannot convert to Boolean.
        If CBool(Me.Parameters("_FirstPageOnly").Value) Then
            Me.Footer2.Visible = False
        End If
        ' Resetting the counter here means each run of the report numbers its pages from 1 again.
        PageNumber = 0
    End Sub
    Private Sub PageFooter1_Format(sender As Object, e As EventArgs) Handles PageFooter.Format
        ' The number shown is the count of footer formats since ReportStart, so the first page
        ' footer shows 1.
        PageNumber = PageNumber + 1
        lblPageNum.Value = PageNumber
    End Sub

    Private Sub PageFooter1_BeforePrint(sender As Object, e As EventArgs) Handles PageFooter.BeforePrint
        ' Both page values are read from displayed text, so they must parse as integers. With 4
        ' pages, pages 3 and 4 meet 3 >= 3 and show the back labels, while pages 1 and 2 show the
        ' front label.
        If Convert.ToInt32(ReportInfoPageNum.Text) >= Convert.ToInt32(ReportInfoPageCnt.Text) - 1 Then
            lblback_1.Visible = True
            lblBack_2.Visible = True
            lblFront.Visible = False
        Else
            lblback_1.Visible = False
            lblBack_2.Visible = False
            lblFront.Visible = True
        End If
    End Sub
End Class
