' Declares the section and control fields of a report class that derives from the ActiveReports
' SectionReport base, as one part of a partial class. Only fields are declared here: seven group
' header and footer pairs, one report header and footer, and the labels, text boxes, lines and
' shape placed on them. Every field is Private, WithEvents and starts as Nothing, so a member of
' this class can handle their events with a Handles clause once they are assigned.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Web

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Change
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " ActiveReports Designer generated code "
    ''' <summary>
    ''' Group headers and footers are declared in numbered pairs from 1 through 7; the pairing
    ''' exists only in the matching numbers of the names, since these fields themselves do not link
    ''' any header to its footer.
    ''' </summary>
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter4 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader5 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter5 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader6 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter6 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader7 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter7 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' The report header and footer use their own section types, ReportHeader and ReportFooter,
    ''' rather than the group section types above.
    ''' </summary>
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' Most controls here are Label fields. Six TextBox fields are mixed among them: Text542,
    ''' NOADate, Text315, Text317, AppealsContactPhone and Text332. The numbers in the names are not
    ''' contiguous, so a gap such as Label282 means no field of that name is declared.
    ''' </summary>
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label701 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label533 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label534 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label536 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label537 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label538 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text542 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' NOADate and AppealsContactPhone are the only controls not named by type and number. Their
    ''' names are the only hint to their content, since no code here assigns their values.
    ''' </summary>
    Private WithEvents NOADate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label556 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label864 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label277 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label279 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label447 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label448 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label449 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label450 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label453 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label389 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label280 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label281 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label283 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label285 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label287 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label288 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label289 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label297 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Box298 is typed as Shape, and it is the only control here that is neither a text control nor
    ''' a Line.
    ''' </summary>
    Private WithEvents Box298 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label305 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label306 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label307 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label308 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label309 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text315 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text317 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AppealsContactPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label321 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label322 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label323 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label324 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label325 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label326 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label327 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label328 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text332 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label334 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label365 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line310 through Line312 are the only three Line controls declared. Like every field here
    ''' they are Private, so code outside this class cannot reach them directly.
    ''' </summary>
    Private WithEvents Line310 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line311 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line312 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label383 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label384 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label385 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label386 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Label387 ends the field list. A new control must be declared with WithEvents and its
    ''' SectionReportModel type before a Handles clause in this class can refer to it.
    ''' </summary>
    Private WithEvents Label387 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region

End Class
