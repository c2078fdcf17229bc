' Declares the sections and controls of an ActiveReports section report. Group header and footer
' pairs are named for agency, provider, program, program code and classroom, and text boxes,
' labels, lines and report-info controls fill those sections. Every field is private and declared
' WithEvents, so the class can bind their events with Handles clauses.
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class ADAComplianceReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents TextBox32 As TextBox
    Private WithEvents TextBox33 As TextBox
    Private WithEvents TextBox34 As TextBox
    ''' <summary>
    ''' These two named boxes hold the provider-level totals of enrolled days and present counts,
    ''' unlike the numbered layout boxes around them.
    ''' </summary>
    Private WithEvents txtTotalProviderEnrolledDays As TextBox
    Private WithEvents txtTotalProviderPresent As TextBox
    Private WithEvents TextBox37 As TextBox
    Private WithEvents TextBox38 As TextBox
    Private WithEvents TextBox39 As TextBox
    Private WithEvents TextBox40 As TextBox
    Private WithEvents TextBox41 As TextBox
    Private WithEvents TextBox42 As TextBox
    Private WithEvents TextBox43 As TextBox
    ''' <summary>
    ''' Each group header declared here has a matching footer, and ActiveReports prints a group's
    ''' footer after that group's last detail row.
    ''' </summary>
    Private WithEvents ProgramCodeHeader As GroupHeader
    Private WithEvents ProgramCodeFooter As GroupFooter
    Private WithEvents TextBox44 As TextBox
    Private WithEvents TextBox45 As TextBox
    ''' <summary>
    ''' ReportInfo controls show report-wide values, such as page numbers or the run date, through a
    ''' format string rather than a data field.
    ''' </summary>
    Private WithEvents ReportInfo1 As ReportInfo
    Private WithEvents ReportInfo2 As ReportInfo
    Private WithEvents TextBox46 As TextBox
    Private WithEvents TextBox47 As TextBox
    Private WithEvents TextBox49 As TextBox
    Private WithEvents TextBox51 As TextBox
    Private WithEvents TextBox48 As TextBox
    Private WithEvents AgencyNameHeader As GroupHeader
    Private WithEvents AgencyNameFooter As GroupFooter
    Private WithEvents ProviderNameHeader As GroupHeader
    Private WithEvents ProviderNameFooter As GroupFooter
    Private WithEvents ProgramNameHeader As GroupHeader
    Private WithEvents ProgramNameFooter As GroupFooter
    ''' <summary>
    ''' Line controls only draw rules and hold no value.
    ''' </summary>
    Private WithEvents Line1 As Line
    Private WithEvents Line2 As Line
    Private WithEvents TextBox50 As TextBox
    Private WithEvents Line3 As Line
    Private WithEvents Label15 As Label
    ''' <summary>
    ''' The grand-total fields below mirror the provider totals at report level, covering enrolled
    ''' days and present counts.
    ''' </summary>
    Private WithEvents txtGrandTotal As TextBox
    Private WithEvents TextBox52 As TextBox
    Private WithEvents TextBox53 As TextBox
    Private WithEvents TextBox54 As TextBox
    Private WithEvents TextBox55 As TextBox
    Private WithEvents TextBox56 As TextBox
    Private WithEvents txtGrandTotalProviderEnrolledDays As TextBox
    Private WithEvents txtGrandTotalProviderPresent As TextBox
    Private WithEvents TextBox59 As TextBox
    Private WithEvents TextBox60 As TextBox
    Private WithEvents TextBox61 As TextBox
    Private WithEvents TextBox62 As TextBox
    Private WithEvents TextBox63 As TextBox
    Private WithEvents TextBox64 As TextBox
    Private WithEvents TextBox65 As TextBox
    ''' <summary>
    ''' The classroom group has its own header, footer and named total boxes, matching the provider
    ''' and grand levels.
    ''' </summary>
    Private WithEvents ClassroomIDHeader As GroupHeader
    Private WithEvents TextBox4 As TextBox
    Private WithEvents ClassroomIDFooter As GroupFooter
    Private WithEvents TextBox66 As TextBox
    Private WithEvents TextBox67 As TextBox
    Private WithEvents TextBox68 As TextBox
    Private WithEvents TextBox69 As TextBox
    Private WithEvents TextBox70 As TextBox
    Private WithEvents TextBox71 As TextBox
    Private WithEvents TextBox72 As TextBox
    ''' <summary>
    ''' These hold the classroom-level totals of enrolled days and present counts.
    ''' </summary>
    Private WithEvents txtTotalClassroomEnrolledDays As TextBox
    Private WithEvents txtTotalClassroomPresent As TextBox
    Private WithEvents TextBox75 As TextBox
    Private WithEvents TextBox76 As TextBox
    Private WithEvents TextBox77 As TextBox
    Private WithEvents TextBox78 As TextBox
    Private WithEvents TextBox79 As TextBox
    Private WithEvents TextBox80 As TextBox
    Private WithEvents TextBox81 As TextBox
    Private WithEvents TextBox82 As TextBox
    Private WithEvents TextBox83 As TextBox
End Class
