' Declares the controls of an ActiveReports section report as private fields of one partial class:
' text boxes for variable values, labels for fixed captions, and lines for ruled borders. TextBox,
' Label and Line resolve to the SectionReportModel control types through the imports. Each field
' holds Nothing until an instance is assigned to it.
#Region "Imports"

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

#End Region ' Imports

Partial Public Class AttendanceSheetReport_TALREVAN_MonthlySignature_Old
	Inherits SectionReport

#Region "Properties & Variables" 'Folding works in Visual Studio

	''' <summary>
	''' Declaring a field WithEvents lets any method of this class handle that control's events
	''' through a Handles clause, and reassigning the field moves those handlers to the new
	''' instance.
	''' </summary>
	Private WithEvents txtDate26 As TextBox
	Private WithEvents txtDate27 As TextBox
	Private WithEvents txtDate28 As TextBox
	Private WithEvents txtDate30 As TextBox
	Private WithEvents txtDate31 As TextBox
	''' <summary>
	''' Line controls only draw a segment between two points on their section, so nothing ties them
	''' to the text boxes or labels beside them.
	''' </summary>
	Private WithEvents Line200 As Line
	Private WithEvents Line300 As Line
	Private WithEvents Line400 As Line
	Private WithEvents Line500 As Line
	Private WithEvents Line600 As Line
	Private WithEvents Line700 As Line
	Private WithEvents Line800 As Line
	Private WithEvents Line900 As Line
	Private WithEvents Line101 As Line
	Private WithEvents Line110 As Line
	Private WithEvents Line120 As Line
	Private WithEvents Line130 As Line
	Private WithEvents Line140 As Line
	Private WithEvents Line150 As Line
	Private WithEvents Line160 As Line
	Private WithEvents Line170 As Line
	Private WithEvents Line180 As Line
	Private WithEvents Line190 As Line
	Private WithEvents Line201 As Line
	Private WithEvents Line210 As Line
	Private WithEvents Line220 As Line
	Private WithEvents Line230 As Line
	Private WithEvents Line240 As Line
	Private WithEvents Line250 As Line
	Private WithEvents Line261 As Line
	Private WithEvents Line272 As Line
	Private WithEvents Line282 As Line
	Private WithEvents Line2900 As Line
	Private WithEvents Line3000 As Line
	''' <summary>
	''' ActiveReports Label controls show the text set on them and cannot bind to a data field.
	''' </summary>
	Private WithEvents Label223 As Label
	Private WithEvents Label224 As Label
	Private WithEvents Label225 As Label
	Private WithEvents Label226 As Label
	Private WithEvents Label227 As Label
	Private WithEvents Label228 As Label
	Private WithEvents Label229 As Label
	Private WithEvents Label230 As Label
	Private WithEvents Label231 As Label
	Private WithEvents Label232 As Label
	Private WithEvents Label233 As Label
	Private WithEvents Label234 As Label
	Private WithEvents Label235 As Label
	Private WithEvents Label239 As Label
	Private WithEvents Label240 As Label
	Private WithEvents Label241 As Label
	Private WithEvents Label242 As Label
	Private WithEvents Label245 As Label
	Private WithEvents Label246 As Label
	Private WithEvents Label247 As Label
	Private WithEvents Label277 As Label
	Private WithEvents Line334 As Line
	Private WithEvents Line335 As Line
	Private WithEvents Line237 As Line
	Private WithEvents Line238 As Line
	Private WithEvents Line243 As Line
	Private WithEvents Line244 As Line
	Private WithEvents Label337 As Label
	Private WithEvents Line338 As Line
	Private WithEvents Label274 As Label
	Private WithEvents Label195 As Label
	Private WithEvents Label183 As Label
	''' <summary>
	''' ActiveReports TextBox controls can either take a value from a bound DataField or have their
	''' Text assigned while the report runs.
	''' </summary>
	Private WithEvents txtProviderName As TextBox
	Private WithEvents txtProviderAddress1 As TextBox
	Private WithEvents txtProviderID As TextBox
	Private WithEvents txtProviderPhone As TextBox
	Private WithEvents txtProgramName As TextBox
	Private WithEvents txtChildID As TextBox
	Private WithEvents txtChildName As TextBox
	Private WithEvents Label17 As Label
	Private WithEvents txtPrimaryParent As TextBox

#End Region ' Properties & Variables

End Class ' AttendanceSheetReport_TALREVAN_MonthlySignature_Old
