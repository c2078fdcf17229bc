' Defines the layout controls of a provider report built on an ActiveReports section report, along
' with the handlers for three of its events. The controls include labels, text boxes, lines, and
' header/footer sections for grouping by provider ID and provider name. DataInitialize registers
' three calculated fields. FetchData then fills those fields for each record from the bound
' address, city, state, zip and service-date columns. ReportStart reads report parameters to
' decide whether the sort-value group sections and the criteria header are shown.
Imports GrapeCity.ActiveReports

Partial Public Class ProviderReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declaring the controls WithEvents lets handler methods attach to their events with a Handles
    ''' clause.
    ''' </summary>
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The ProviderID header and footer sections group detail rows by provider ID.
    ''' </summary>
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The ProviderName header and footer sections group detail rows by provider name.
    ''' </summary>
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents pCount1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox31 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Runs before any record is read. The three names added here become calculated fields that
    ''' controls can bind to, and FetchData must find them already present when it assigns their
    ''' values.
    ''' </summary>
    Private Sub ProviderReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityStateZip")
        Fields.Add("ServiceDateFormatted")
    End Sub

    Private Sub ProviderReport_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData
        Dim strZip As String
        ' A DBNull zip becomes Nothing. Otherwise every space is removed, so "12345 6789" becomes
        ' "123456789" before it is passed to FixCityStateZip.
        strZip = If(Fields("ZipCode").Value Is DBNull.Value, Nothing, Fields("ZipCode").Value.replace(" ", ""))

        ' Address1 and Address2 are joined with one space. A DBNull part formats as empty text, so
        ' a missing Address2 leaves a trailing space after Address1.
        Me.Fields("ProviderAddress").Value = $"{Fields("Address1").Value} {Fields("Address2").Value}"
        ' The city, the state, the spaceless zip and the flag False are handed to
        ' Utilities.FixCityStateZip, and its result becomes the combined city/state/zip field.
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("City").Value, Fields("State").Value, strZip, False)
        ' Builds text shaped as "start To stop". Each side falls back to "[No Date Entered]", so a
        ' record with only a start date yields "<start date> To [No Date Entered]".
        Dim strStart As String = ""
        ' A date is parsed only when the value, after DefaultIfEmpty with an empty-string
        ' fallback, is non-empty text.
        If Utilities.DefaultIfEmpty(Fields("ServiceStartDate").Value, "").ToString() <> "" Then
            ' Date.Parse uses the current culture and throws FormatException on non-empty text it
            ' cannot read as a date. Taking .Date drops any time part, so the appended text shows
            ' only the date.
            strStart &= Date.Parse(Fields("ServiceStartDate").Value).Date & " To "
        Else
            strStart &= "[No Date Entered] To "
        End If
        ' The stop date follows the same rule as the start date, with no " To " suffix because it
        ' ends the text.
        If Utilities.DefaultIfEmpty(Fields("ServiceStopDate").Value, "").ToString() <> "" Then
            strStart &= Date.Parse(Fields("ServiceStopDate").Value).Date
        Else
            strStart &= "[No Date Entered]"
        End If
        ' Written once per record, after both halves are built, so the bound control never shows a
        ' partial range.
        Me.Fields("ServiceDateFormatted").Value = strStart
    End Sub

    ''' <summary>
    ''' Runs once before data processing, so these visibility settings apply to the whole report.
    ''' </summary>
    Private Sub ProviderReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' True only when the @criSortBy parameter equals 2. Every other value hides both
        ' sort-value sections.
        Dim intSort As Boolean = Parameters("@criSortBy").Value = 2
        ' The header and footer are set from the same flag, so they always appear or disappear
        ' together.
        SortValueHeader.Visible = intSort
        SortValueFooter.Visible = intSort
        ' The _ShowCriteria parameter value is converted to Boolean to show or hide the criteria
        ' header.
        CriteriaHeader.Visible = Parameters("_ShowCriteria").Value
    End Sub

End Class
