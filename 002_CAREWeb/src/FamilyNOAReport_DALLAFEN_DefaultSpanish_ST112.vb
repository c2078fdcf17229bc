' Fills a Spanish-language family notice report in ActiveReports by computing extra display fields
' for each record it fetches. DataInitialize registers the computed fields, and FetchData then
' fills them from source columns and from a stored-procedure query for the children's names.
' ReportStart can hide the group footer and resets the page counter. The page-footer handlers
' number each page and switch between front and back labels near the end of the document.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Data.SqlClient

Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Line, label and text box controls drawn on the report; none of the handlers below reads or
    ''' sets them.
    ''' </summary>
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line31 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text295 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrimaryParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text236 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrimaryParentAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line298 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label302 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label327 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line328 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text335 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox


    Private Sub FamilyNOAReport_DALLAFEN_DefaultSpanish_ST112_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        ' These computed fields must be registered before data binding so that FetchData can
        ' assign values to them. The other field names used below come from the bound data.
        Fields.Add("CityStateZip")
        Fields.Add("LocalAgencyCityStateZip")
        Fields.Add("HearingAgencyCityStateZip")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ChildrenName")

    End Sub

    ''' <summary>
    ''' Runs once for each data record, turning raw columns into display strings before the sections
    ''' for that record are formatted.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_DefaultSpanish_ST112_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        'Added for TR 6227
        Fields("County").Value = Fields("County").Value.ToString.ToUpper()
        ' Combines the family's city, state and zip into one field, and does the same for the
        ' local legal-aid and hearing addresses on the next two lines.
        Fields("CityStateZip").Value = Utilities.FixCityStateZip(Fields("CityFam").Value, Fields("StateFam").Value, Fields("ZipCode").Value, False)
        Fields("LocalAgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
        Fields("HearingAgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        ' Puts the formatted phone number and the extension together, separated by a space. When
        ' the extension is empty, the result ends in a trailing space.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber") & " " & Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "")
        ' The result looks like "Austin, TX " followed by the formatted zip. If the city is empty,
        ' the text starts with ", ".
        Fields("AgencyCityStateZip").Value = Utilities.DefaultIfEmpty(Fields("AgencyCity").Value, "") & ", " & Utilities.DefaultIfEmpty(Fields("AgencyState").Value, "") & " " & _
                                             Utilities.FormatField(Fields("AgencyZipCode").Value, "ZipCode")

        'NEW 8.0 request
        Dim params As New List(Of System.Data.SqlClient.SqlParameter)
        params.Add(New System.Data.SqlClient.SqlParameter("@criNOAID", Parameters("@criNOAID").Value))
        ' This query runs on every fetch, always with the same report parameter, so each record
        ' gets the same list of children.
        Dim ds As DataSet = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptFamilyNOA_Default_ST112_Children", params.ToArray())
        ' Clears the value left from the previous record before the names are appended.
        Fields("ChildrenName").Value = Nothing

        If ds.Tables(0).Rows.Count > 0 Then
            For Each dr As DataRow In ds.Tables(0).Rows
                ' Each row adds " , " plus the first column. For the names A and B this gives " ,
                ' A , B", because concatenating Nothing yields an empty string.
                Fields("ChildrenName").Value = Fields("ChildrenName").Value & " , " & dr(0)
            Next

            ' For that example, Trim gives ", A , B" and TrimStart removes the comma, which leaves
            ' " A , B". If the query returns no rows, the field stays Nothing.
            Fields("ChildrenName").Value = Fields("ChildrenName").Value.Trim.TrimStart(",")
        End If
    End Sub


    Private Sub FamilyNOAReport_DALLAFEN_DefaultSpanish_ST112_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' The parameter value is treated as a Boolean. When it is true, the group footer is hidden
        ' for the whole run.
        If Parameters("_FirstPageOnly").Value Then
            GroupFooter1.Visible = False
        End If

        ' Resets the counter so that the first page footer shows 1.
        PageNumber = 0
    End Sub

    Private Sub PageFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        ' Increments once per footer format, so the value follows the order in which pages are
        ' rendered.
        PageNumber += 1
        lblPageNum.Value = PageNumber
    End Sub

    ''' <summary>
    ''' Shows the back labels on the last two pages and the front label on all other pages. With 5
    ''' pages, pages 4 and 5 meet the condition 4 &gt;= 5 - 1.
    ''' </summary>
    Private Sub PageFooter1_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.BeforePrint
        'Begin TR #6255
        If Convert.ToInt32(ReportInfoPageNum.Text) >= Convert.ToInt32(ReportInfoPageCnt.Text) - 1 Then

            ' The two back labels and the front label are always shown in opposite states, so
            ' exactly one variant is visible.
            lblback_1.Visible = True
            lblBack_2.Visible = True
            lblFront.Visible = False
        Else
            lblback_1.Visible = False
            lblBack_2.Visible = False
            lblFront.Visible = True
        End If
        'End TR #6255
    End Sub

    Private Sub Header1_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Header1.Format

    End Sub
End Class
