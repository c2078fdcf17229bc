Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.ComponentModel
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class HourlyChildCountReport_Default
	Inherits GrapeCity.ActiveReports.SectionReport

	Public Sub New()
		InitializeComponent()
	End Sub

	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	#Region "ActiveReport Designer generated code"
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Friend WithEvents txt1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txt30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
	#End Region
End Class
