' Declares three group sections of the MELRATIA9600Report section report as WithEvents fields,
' which lets methods of the class attach to their events with Handles clauses.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports CAREReports
Imports DataTables
Imports DataFilters
Imports DataObjects

Partial Public Class MELRATIA9600Report
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each of these fields stays Nothing until it is assigned, and handlers bind to whatever
    ''' section object the field currently holds.
    ''' </summary>
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
End Class
