' A section report with page header, detail and page footer sections held as event-bound fields;
' the constructor runs InitializeComponent.
Partial Public Class CD9400Report
	Inherits GrapeCity.ActiveReports.SectionReport

	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

	Private docs_count As Integer = 0, counter As Integer = 0

	Public Sub New()
		InitializeComponent()
	End Sub

	''' <summary>
	''' Disposal goes straight to the base report; this part releases nothing of its own.
	''' </summary>
	Protected Overrides Sub Dispose(disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

End Class
