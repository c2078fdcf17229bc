' Declares a section report class with page header and footer sections, a picture control, and two
' string fields.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Export.Pdf
Imports CAREWeb.DBData
Imports System
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ProviderNOAReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets methods handle this section's events through Handles clauses instead of
    ''' AddHandler calls.
    ''' </summary>
    Friend WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Friend WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture

    ''' <summary>
    ''' At class level, Dim makes these private fields, and each stays Nothing until assigned.
    ''' </summary>
    Dim regularWeekdayValue As String
    Dim vacationWeekdayValue As String

End Class
