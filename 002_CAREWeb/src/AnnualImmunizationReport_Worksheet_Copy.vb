' Builds a printed immunization worksheet as an ActiveReports section report that adds a
' per-record child name and shows either the child's ID or the child's name. The report engine
' drives the flow. DataInitialize registers the calculated ChildName field once, FetchData fills
' it for each record from LastName and FirstName, and ReportStart reads the _Confidential
' parameter to set which control is visible. Option Strict Off lets the Object-typed parameter and
' field values go into Boolean properties and into the FixName call without explicit casts.
Option Strict Off

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Export.Excel.Section

Partial Public Class AnnualImmunizationReport_Worksheet_Copy
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These layout controls are declared WithEvents so that handlers in this class can bind to
    ''' their events by name.
    ''' </summary>
    Private WithEvents Line264 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line265 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line266 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line267 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line268 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line269 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line270 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line271 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line272 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line273 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line274 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line275 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line276 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text335 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text336 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label339 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label340 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label341 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label342 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label343 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label344 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label345 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label346 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label347 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label349 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label350 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label351 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label352 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label353 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label354 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label355 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label356 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label357 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label358 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label359 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label360 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label361 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label362 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label363 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label364 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label367 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' This control is Public, unlike the other controls, so code that holds the report instance
    ''' can reach this group footer directly.
    ''' </summary>
    Public WithEvents gfVaccinesCount As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' This runs before any record is fetched. The unbound ChildName field has to be registered
    ''' here so that FetchData has a field to write into for every row.
    ''' </summary>
    Private Sub AnnualImmunizationReport_Worksheet_Copy_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' Expose any needed field.
        Me.Fields.Add("ChildName")

    End Sub

    Private Sub AnnualImmunizationReport_Worksheet_Copy_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' This fires once per data row, so ChildName always reflects the current row's LastName
        ' and FirstName. The values arrive as Object, and the call relies on Option Strict Off.
        Fields("ChildName").Value = Utilities.FixName(Fields("LastName").Value, Fields("FirstName").Value, 0)

    End Sub

    Private Sub AnnualImmunizationReport_Worksheet_Copy_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' Confidential / Identified
        txtChildID.Visible = Parameters("_Confidential").Value
        txtChildName.Visible = Not (Parameters("_Confidential").Value)
        ' This is assigned in ReportStart so that it is in place before the document is rendered
        ' or printed.
        Document.Printer.PrinterName = ""

    End Sub

End Class
