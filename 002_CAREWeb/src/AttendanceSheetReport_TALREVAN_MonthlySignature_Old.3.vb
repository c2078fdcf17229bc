' Declares the private label, text box and line controls of a report class that derives from the
' ActiveReports SectionReport, as one part of a partial class. The fields are only declared here,
' and each holds Nothing until some code assigns it an instance. WithEvents lets any part of the
' class attach handlers to these controls with Handles clauses.
Imports System.Drawing

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_TALREVAN_MonthlySignature_Old
	Inherits GrapeCity.ActiveReports.SectionReport

#Region "Control declarations"
	''' <summary>
	''' With WithEvents, assigning a new control to one of these fields unhooks any Handles-bound
	''' handlers from the old control and hooks them to the new one. Handlers therefore follow
	''' whatever instance the field currently holds.
	''' </summary>
	Private WithEvents Label19 As Label
	Private WithEvents Label53 As Label
	Private WithEvents txtMonth As TextBox
	Private WithEvents txtDate As TextBox
	Private WithEvents Label67 As Label
	Private WithEvents txtChildAge As TextBox
	''' <summary>
	''' Text89 is declared as a Label even though its name begins with Text, so code that uses it
	''' can reach only Label members.
	''' </summary>
	Private WithEvents Text89 As Label
	Private WithEvents txtDOB As TextBox
	Private WithEvents Label73 As Label
	Private WithEvents Label76 As Label
	Private WithEvents txtProviderAPID As TextBox
	Private WithEvents lblPremiumRate As Label
	Private WithEvents txtProviderCityStateZip As TextBox
	Private WithEvents txtSchoolName As TextBox
	Private WithEvents Label89 As Label
	Private WithEvents txtSchoolTrack As TextBox
	Private WithEvents Label91 As Label
	Private WithEvents Label94 As Label
	Private WithEvents Label100 As Label
	Private WithEvents txtProviderType As TextBox
	Private WithEvents txtStartDate As TextBox
	Private WithEvents txtStopDate As TextBox
	Private WithEvents txtFamilyID As TextBox
	Private WithEvents Label108 As Label
	Private WithEvents txtBeginningOfCollation As TextBox
	Private WithEvents txtBenchMark As TextBox
	Private WithEvents txtSafetyMark As TextBox
	Private WithEvents txtTSCount As TextBox
	Private WithEvents txtLastPage As TextBox
	Private WithEvents txtEndOfCollation As TextBox
	Private WithEvents Label184 As Label
	Private WithEvents txtSecondaryParent As TextBox
	Private WithEvents Label186 As Label
	Private WithEvents Label187 As Label
	Private WithEvents Label188 As Label
	Private WithEvents Label189 As Label
	Private WithEvents Label190 As Label
	Private WithEvents Label191 As Label
	Private WithEvents Label602 As Label
	Private WithEvents Label607 As Label
	Private WithEvents Label608 As Label
	Private WithEvents Label609 As Label
	Private WithEvents Label613 As Label
	Private WithEvents Label192 As Label
	Private WithEvents Label194 As Label
	Private WithEvents Label248 As Label
	Private WithEvents Label249 As Label
	Private WithEvents Label250 As Label
	Private WithEvents Label251 As Label
	Private WithEvents Label256 As Label
	Private WithEvents Label257 As Label
	''' <summary>
	''' The Line fields are drawn line controls from SectionReportModel and carry no text, unlike
	''' the Label and TextBox fields. Like every control here they are Private, so code outside this
	''' class cannot reach them directly.
	''' </summary>
	Private WithEvents Line260 As Line
	Private WithEvents Line262 As Line
	Private WithEvents Line269 As Line
	Private WithEvents Line270 As Line
	Private WithEvents Line271 As Line
	Private WithEvents Line383 As Line
	Private WithEvents Line384 As Line
	Private WithEvents Line387 As Line
	Private WithEvents Line391 As Line
	Private WithEvents Line100 As Line
	Private WithEvents Line31 As Line
	Private WithEvents Line6 As Line
	Private WithEvents Line1 As Line
	Private WithEvents Line2 As Line
	Private WithEvents Line3 As Line
	Private WithEvents Line4 As Line
	Private WithEvents Line5 As Line
	Private WithEvents Line7 As Line
	Private WithEvents Line8 As Line
	Private WithEvents Line9 As Line
	Private WithEvents Line10 As Line
	Private WithEvents Line11 As Line
	Private WithEvents Line12 As Line
#End Region

End Class
