' Defines a section-based ActiveReports report with page header, detail and page footer sections;
' the constructor runs base setup, then InitializeComponent.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Drawing
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.PageReportModel
Imports CAREWeb.ActiveReports
Imports CAREWeb.ActiveReports.ActiveReportsTools
Imports CAREData

Partial Public Class AttendanceSheetReport_MimeNo
    Inherits GrapeCity.ActiveReports.SectionReport

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	''' <summary>
	''' Only forwards to the base class, so nothing extra is released here.
	''' </summary>
	Protected Overrides Overloads Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

#Region "ActiveReports Designer generated code"
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to each section's events.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
#End Region

    End Class
