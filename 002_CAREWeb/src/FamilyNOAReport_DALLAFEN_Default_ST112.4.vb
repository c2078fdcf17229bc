' Fills and paginates a section report. DataInitialize registers five calculated fields, and
' FetchData fills them for each record from address parts and a stored-procedure list of
' children's names. ReportStart zeroes a page counter that the page footer's Format handler then
' raises, so the footer label counts from 1. The footer's BeforePrint handler compares page-number
' and page-count boxes to choose between the front label and the two back labels.
Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents lblPageNum As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line112 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line115 As GrapeCity.ActiveReports.SectionReportModel.Line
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
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line

    'Used to keep track of the number of pages in this report.

    Private Sub FamilyNOAReport_DALLAFEN_Default_ST112_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Fields must be added here, before data is read, so that FetchData can assign values to
        ' these names for each record.
        Fields.Add("CityStateZip")
        Fields.Add("LocalAgencyCityStateZip")
        Fields.Add("HearingAgencyCityStateZip")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ChildrenName")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_Default_ST112_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' The county is upper-cased in place, so every control bound to County shows capitals.
        Fields("County").Value = Fields("County").Value.ToString.ToUpper
        ' The family, local legal aid and hearing addresses all go through the same helper with
        ' the same final flag, giving them one city/state/zip format.
        Fields("CityStateZip").Value = Utilities.FixCityStateZip(Fields("CityFam").Value, Fields("StateFam").Value, Fields("ZipCode").Value, False)
        Fields("LocalAgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
        Fields("HearingAgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)

        ' AgencyPhone is overwritten with the formatted number, a space and the extension, or an
        ' empty string when no extension is given.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber") & " " & Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "")
        ' The agency line is built by hand as city, comma, state, space, then the zip formatted as
        ' ZipCode; missing city or state become empty strings.
        Fields("AgencyCityStateZip").Value = Utilities.DefaultIfEmpty(Fields("AgencyCity").Value, "") & ", " & Utilities.DefaultIfEmpty(Fields("AgencyState").Value, "") & " " & Utilities.FormatField(Fields("AgencyZipCode").Value, "ZipCode")

        Dim sqlParams As New List(Of System.Data.SqlClient.SqlParameter)
        ' The children lookup is keyed by the report parameter @criNOAID, not by a field of the
        ' current record.
        sqlParams.Add(New System.Data.SqlClient.SqlParameter("@criNOAID", Parameters("@criNOAID").Value))

        ' This stored procedure runs once for every fetched record.
        Dim ds As DataSet = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptFamilyNOA_Default_ST112_Children", sqlParams.ToArray())

        ' Clearing first stops names from an earlier record carrying over; with no rows the field
        ' stays Nothing.
        Fields("ChildrenName").Value = Nothing
        If ds.Tables(0).Rows.Count > 0 Then
            For Each row As DataRow In ds.Tables(0).Rows
                ' Each name is appended after " , ", so rows Ann and Bob give " , Ann , Bob".
                Fields("ChildrenName").Value = Fields("ChildrenName").Value & " , " & row(0)
            Next

            ' Trim then TrimStart(",") turns " , Ann , Bob" into " Ann , Bob".
            Fields("ChildrenName").Value = Fields("ChildrenName").Value.Trim.TrimStart(",")
        End If

    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_Default_ST112_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' When _FirstPageOnly is true, Footer1 is hidden for the whole report.
        If CBool(Parameters("_FirstPageOnly").Value) Then Me.Footer1.Visible = False

        ' The counter starts at 0 so that the first footer Format raises it to 1.
        Me.PageNumber = 0
    End Sub

    Private Sub PageFooter1_Format(sender As Object, e As EventArgs) Handles PageFooter1.Format
        'Keep track of number of pages
        Me.PageNumber += 1

        'Update the page number label.  The ReportInfo object that normally controls page numbers was placed in the other section.
        lblPageNum.Value = Me.PageNumber

    End Sub

    Private Sub PageFooter1_BeforePrint(sender As Object, e As EventArgs) Handles PageFooter1.BeforePrint
        ' The test is true when the page number is at least the page count minus one. With a count
        ' of 5, pages 4 and 5 show the back labels, and pages 1 to 3 show the front label.
        If Convert.ToInt32(Me.ReportInfoPageNum.Text) >= Convert.ToInt32(Me.ReportInfoPageCnt.Text) - 1 Then
            'Last page, show back address labels without messages
            lblback_1.Visible = True
            lblBack_2.Visible = True
            lblFront.Visible = False
        Else
            'First or middle pages
            lblback_1.Visible = False
            lblBack_2.Visible = False
            lblFront.Visible = True
        End If
    End Sub

End Class
