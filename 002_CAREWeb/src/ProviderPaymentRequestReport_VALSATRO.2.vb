' Declares the sections and controls of a section-based ActiveReports report as one part of a
' partial class, so every other part of the class shares these same fields. Each field is Private
' WithEvents, so any method in the class can attach to that section's or control's events with a
' Handles clause, and assigning a new object to a field moves those handlers onto it. The sections
' are a page header, a page footer, a detail section and two group headers, one with a matching
' group footer. Each field is Nothing until it is assigned, so reading a control's properties
' before then throws a NullReferenceException.
Imports GrapeCity.ActiveReports

Partial Public Class ProviderPaymentRequestReport_VALSATRO
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The detail section is rendered once for each record of the report's data source, so whatever
    ''' it holds repeats per row, unlike the header and footer sections below.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Text203 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Shape controls only draw rectangles or ellipses and hold no data, so these Box fields affect
    ''' layout alone.
    ''' </summary>
    Private WithEvents Box92 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box94 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box104 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box105 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box115 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box116 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box126 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box132 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' Label controls show fixed caption text and cannot be bound to a data field, unlike the
    ''' TextBox fields.
    ''' </summary>
    Private WithEvents Label152 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label158 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A TextBox can take its value from the data field named in its DataField property or have its
    ''' Text set from code at run time.
    ''' </summary>
    Private WithEvents txtWeek1Dates As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box81 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text306 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The page header section is rendered at the top of every page, so its contents repeat on each
    ''' page of the output.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label209 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtLogoFile As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDivisionLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTimeSheetID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label379 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The page footer section is rendered at the bottom of every page.
    ''' </summary>
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' StartDateHeader and StartDateFooter form one group: a new group starts whenever the value of
    ''' the header's DataField changes from one record to the next, and the footer closes that group
    ''' before the next header prints. The data therefore has to be sorted on that field, or one
    ''' value can produce several groups.
    ''' </summary>
    Private WithEvents StartDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents StartDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' This group header also breaks on changes in its own DataField value, and no footer field is
    ''' declared for it in this part of the class.
    ''' </summary>
    Private WithEvents ReportMonthYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Text273 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text302 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box210 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box211 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label212 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label213 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label214 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label215 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line controls draw straight rules between two points and carry no data.
    ''' </summary>
    Private WithEvents Line217 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line218 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line219 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label221 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label222 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label223 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line224 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line225 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line226 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line227 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text228 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text229 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text230 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text232 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text233 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text234 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text235 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Position and size on the page come from each control's own location properties, so the order
    ''' of these declarations has no effect on layout.
    ''' </summary>
    Private WithEvents Label236 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box237 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label238 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label239 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label240 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label241 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line242 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line243 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line244 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text245 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text246 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text247 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text248 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label249 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label250 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label251 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label252 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label253 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line254 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line255 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text256 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text257 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text258 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Renaming any of these fields means changing every Handles clause and every reference to it
    ''' in the other parts of the class as well.
    ''' </summary>
    Private WithEvents Line259 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
