' Declares the section bands and controls of a GrapeCity ActiveReports section report: a detail
' band, report and page headers and footers, several group headers and footers, and the text
' boxes, labels, lines, shapes and report-info controls used on them. No values, bindings or
' layout are set here; the fields only give the class named references to these objects. Every
' field is declared WithEvents, so any method of the class can handle its events with a Handles
' clause.
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FENVARIO9500DORTANORReport
	Inherits GrapeCity.ActiveReports.SectionReport

#Region " Fields "

	''' <summary>
	''' Detail uses the SectionReportModel type imported above. ActiveReports renders this band once
	''' for each data record.
	''' </summary>
	Private WithEvents Detail As Detail
	Private WithEvents txtDescription As TextBox
	Private WithEvents txtColumnD As TextBox
	Private WithEvents txtColumnA As TextBox
	Private WithEvents txtColumnB As TextBox
	Private WithEvents txtColumnC As TextBox
	Private WithEvents txtColumnE As TextBox
	Private WithEvents Line1082 As Line
	Private WithEvents Line1083 As Line
	Private WithEvents Line1084 As Line
	Private WithEvents Line1085 As Line
	Private WithEvents Line1086 As Line
	Private WithEvents Line1106 As Line
	Private WithEvents Line1107 As Line
	Private WithEvents Line1108 As Line
	Private WithEvents txtCertifiedFlag As TextBox
	''' <summary>
	''' Only these two section types are written fully qualified. The others resolve through the
	''' Imports line.
	''' </summary>
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
	Private WithEvents PageHeader As PageHeader
	Private WithEvents PageFooter As PageFooter
	Private WithEvents SectionHeader As GroupHeader
	Private WithEvents SectionFooter As GroupFooter
	Private WithEvents NoNonCertifiedChildrenHeader As GroupHeader
	Private WithEvents NoNonCertifiedChildrenFooter As GroupFooter
	Private WithEvents SanMateo_Header As Label
	Private WithEvents SanFranciso_Header As Label
	Private WithEvents txtAgencyName As TextBox
	Private WithEvents txtCounty As TextBox
	Private WithEvents txtReportYear As TextBox
	Private WithEvents txtContractNumber As TextBox
	Private WithEvents lblFiscalAnalyst As Label
	Private WithEvents lblContractor As Label
	''' <summary>
	''' Despite its txt prefix, txtContractor is declared as a Shape, so only Shape members are
	''' available through it.
	''' </summary>
	Private WithEvents txtContractor As Shape
	Private WithEvents Label0 As Label
	Private WithEvents Label1 As Label
	Private WithEvents txtFENVARIOAnalyst As TextBox
	Private WithEvents txtReportMonthEnding As TextBox
	Private WithEvents txtVendorCode As TextBox
	''' <summary>
	''' Both are ReportInfo controls, which show report-level values such as page numbers or the run
	''' date rather than a bound field.
	''' </summary>
	Private WithEvents txtSubtitle As ReportInfo
	Private WithEvents txtSubtitle_SanFransico As ReportInfo
	Private WithEvents Box18 As Shape
	Private WithEvents Shape3 As Shape
	Private WithEvents GroupHeader1 As GroupHeader
	Private WithEvents Section10Footer As GroupFooter
	Private WithEvents Label76 As Label
	Private WithEvents Label77 As Label
	Private WithEvents Label78 As Label
	Private WithEvents TextBox88 As TextBox
	Private WithEvents TextBox89 As TextBox
	Private WithEvents TextBox90 As TextBox
	Private WithEvents Label82 As Label
	Private WithEvents TextBox91 As TextBox
	Private WithEvents TextBox92 As TextBox
	Private WithEvents TextBox93 As TextBox
	Private WithEvents TextBox94 As TextBox
	Private WithEvents Label83 As Label
	Private WithEvents TextBox95 As TextBox
	Private WithEvents TextBox96 As TextBox
	Private WithEvents TextBox97 As TextBox
	Private WithEvents Shape13 As Shape
	Private WithEvents Shape14 As Shape
	Private WithEvents Shape15 As Shape
	Private WithEvents Label90 As Label
	Private WithEvents Shape16 As Shape
	Private WithEvents Label95 As Label
	Private WithEvents Label96 As Label
	Private WithEvents Label97 As Label
	Private WithEvents Label98 As Label
#End Region

End Class
