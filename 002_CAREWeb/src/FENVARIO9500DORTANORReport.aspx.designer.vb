Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.ComponentModel
Imports System.Drawing

Partial Public Class FENVARIO9500DORTANORReport
	Inherits GrapeCity.ActiveReports.SectionReport

	'NOTE: The following procedure is required by ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart10()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FENVARIO9500DORTANORReport))
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Me.txtFiscalYear.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.txtFiscalYear.Tag = ""
		Me.txtFiscalYear.Text = "CumulativeDaysOfEnrollment"
		Me.txtFiscalYear.Top = 0.698!
		Me.txtFiscalYear.Width = 1.479!
		Me.Line17.Height = 0.2503334!
		Me.Line17.Left = 4.676001!
		Me.Line17.LineWeight = 0!
		Me.Line17.Name = "Line17"
		Me.Line17.Tag = ""
		Me.Line17.Top = 0.635!
		Me.Line17.Width = 0!
		Me.Line17.X1 = 4.676001!
		Me.Line17.X2 = 4.676001!
		Me.Line17.Y1 = 0.635!
		Me.Line17.Y2 = 0.8853334!
		Me.Line19.Height = 0.2503334!
		Me.Line19.Left = 6.197!
		Me.Line19.LineWeight = 0!
		Me.Line19.Name = "Line19"
		Me.Line19.Tag = ""
		Me.Line19.Top = 0.635!
		Me.Line19.Width = 0!
		Me.Line19.X1 = 6.197!
		Me.Line19.X2 = 6.197!
		Me.Line19.Y1 = 0.635!
		Me.Line19.Y2 = 0.8853334!
		Me.Line31.Height = 0.2503334!
		Me.Line31.Left = 7.718!
		Me.Line31.LineWeight = 0!
		Me.Line31.Name = "Line31"
		Me.Line31.Tag = ""
		Me.Line31.Top = 0.635!
		Me.Line31.Width = 0!
		Me.Line31.X1 = 7.718!
		Me.Line31.X2 = 7.718!
		Me.Line31.Y1 = 0.635!
		Me.Line31.Y2 = 0.8853334!
		Me.Line32.Height = 0.2503334!
		Me.Line32.Left = 9.231!
		Me.Line32.LineWeight = 0!
		Me.Line32.Name = "Line32"
		Me.Line32.Tag = ""
		Me.Line32.Top = 0.635!
		Me.Line32.Width = 0!
		Me.Line32.X1 = 9.231!
		Me.Line32.X2 = 9.231!
		Me.Line32.Y1 = 0.635!
		Me.Line32.Y2 = 0.8853334!
		Me.Shape12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape12.Height = 0.447!
		Me.Shape12.Left = 9.231!
		Me.Shape12.Name = "Shape12"
		Me.Shape12.RoundingRadius = CType(New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing), GrapeCity.ActiveReports.Controls.CornersRadius)
		Me.Shape12.Tag = ""
		Me.Shape12.Top = 0.187!
		Me.Shape12.Width = 1.408999!
		Me.Shape19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape19.Height = 0.447!
		Me.Shape19.Left = 7.718!
		Me.Shape19.Name = "Shape19"
		Me.Shape19.RoundingRadius = CType(New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing), GrapeCity.ActiveReports.Controls.CornersRadius)
		Me.Shape19.Tag = ""
		Me.Shape19.Top = 0.187!
		Me.Shape19.Width = 1.513!
		Me.Shape28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape28.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape28.Height = 0.447!
		Me.Shape28.Left = 6.197001!
		Me.Shape28.Name = "Shape28"
		Me.Shape28.RoundingRadius = CType(New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing), GrapeCity.ActiveReports.Controls.CornersRadius)
		Me.Shape28.Tag = ""
		Me.Shape28.Top = 0.187!
		Me.Shape28.Width = 1.521!
		Me.Shape30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape30.Height = 0.447!
		Me.Shape30.Left = 4.676001!
		Me.Shape30.Name = "Shape30"
		Me.Shape30.RoundingRadius = CType(New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing), GrapeCity.ActiveReports.Controls.CornersRadius)
		Me.Shape30.Tag = ""
		Me.Shape30.Top = 0.187!
		Me.Shape30.Width = 1.521001!
		Me.Shape35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Shape35.Height = 0.447!
		Me.Shape35.Left = 3.155001!
		Me.Shape35.Name = "Shape35"
		Me.Shape35.RoundingRadius = CType(New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing), GrapeCity.ActiveReports.Controls.CornersRadius)
		Me.Shape35.Tag = ""
		Me.Shape35.Top = 0.187!
		Me.Shape35.Width = 1.521001!
		Me.Label62.Height = 0.341!
		Me.Label62.HyperLink = Nothing
		Me.Label62.Left = 9.249!
		Me.Label62.Name = "Label62"
		Me.Label62.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
		Me.Label62.Tag = ""
		Me.Label62.Text = "Adjusted Days" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " of Enrollment"
		Me.Label62.Top = 0.24!
		Me.Label62.Width = 1.302999!
		Me.Label63.Height = 0.384!
		Me.Label63.HyperLink = Nothing
		Me.Label63.Left = 6.211!
		Me.Label63.Name = "Label63"
		Me.Label63.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
		Me.Label63.Tag = ""
		Me.Label63.Text = "Cumulative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fiscal Year"
		Me.Label63.Top = 0.24!
		Me.Label63.Width = 1.386!
		Me.Label67.Height = 0.384!
		Me.Label67.HyperLink = Nothing
		Me.Label67.Left = 3.213001!
		Me.Label67.Name = "Label67"
		Me.Label67.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
		Me.Label67.Tag = ""
		Me.Label67.Text = "Cumulative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Prior Period"
		Me.Label67.Top = 0.24!
		Me.Label67.Width = 1.421!
		Me.Label81.Height = 0.384!
		Me.Label81.HyperLink = Nothing
		Me.Label81.Left = 7.787001!
		Me.Label81.Name = "Label81"
		Me.Label81.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
		Me.Label81.Tag = ""
		Me.Label81.Text = "Adjustment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Factor"
		Me.Label81.Top = 0.24!
		Me.Label81.Width = 1.379001!
		Me.Label84.Height = 0.281!
		Me.Label84.HyperLink = Nothing
		Me.Label84.Left = 4.718!
		Me.Label84.Name = "Label84"
		Me.Label84.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
		Me.Label84.Tag = ""
		Me.Label84.Text = "Current Period"
		Me.Label84.Top = 0.343!
		Me.Label84.Width = 1.378!
		Me.txtMentalHealthCare_NonCertified_Footer.DataField = "MentalHealthCare"
		Me.txtMentalHealthCare_NonCertified_Footer.Height = 0.2!
		Me.txtMentalHealthCare_NonCertified_Footer.Left = 4.859!
		Me.txtMentalHealthCare_NonCertified_Footer.Name = "txtMentalHealthCare_NonCertified_Footer"
		Me.txtMentalHealthCare_NonCertified_Footer.Style = "background-color: #CCFFFF"
		Me.txtMentalHealthCare_NonCertified_Footer.Text = "MentalHealthCare"
		Me.txtMentalHealthCare_NonCertified_Footer.Top = 0!
		Me.txtMentalHealthCare_NonCertified_Footer.Visible = False
		Me.txtMentalHealthCare_NonCertified_Footer.Width = 1.0!
		Me.MentalHealthCareHeader.Height = 0.0!
		Me.MentalHealthCareHeader.Name = "MentalHealthCareHeader"
		Me.MentalHealthCareFooter.Height = 0.0!
		Me.MentalHealthCareFooter.Name = "MentalHealthCareFooter"
		Me.MasterReport = False
		OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\fileserver.example\Users\reportuser\Imported " &
	"Reports\Imported Reports.mdb"
		OleDBDataSource1.SQL = "Select * From [qrptFENVARIO9500]"
		Me.DataSource = OleDBDataSource1
		Me.PageSettings.DefaultPaperSize = False
		Me.PageSettings.Margins.Bottom = 0.25!
		Me.PageSettings.Margins.Left = 0.15!
		Me.PageSettings.Margins.Right = 0.0!
		Me.PageSettings.Margins.Top = 0.25!
		Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 10.782!
		Me.Script = resources.GetString("$this.Script")
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.Section11Header)
		Me.Sections.Add(Me.GroupHeader1)
		Me.Sections.Add(Me.Section10Header)
		Me.Sections.Add(Me.Section3Through6Header)
		Me.Sections.Add(Me.MentalHealthCareHeader)
		Me.Sections.Add(Me.CertifiedHeader)
		Me.Sections.Add(Me.NoNonCertifiedChildrenHeader)
		Me.Sections.Add(Me.DaysOfAttendanceHeader)
		Me.Sections.Add(Me.DaysOfOperationHeader)
		Me.Sections.Add(Me.DaysOfEnrollmentHeader)
		Me.Sections.Add(Me.NonCertifiedDaysOfEnrollmentHeader)
		Me.Sections.Add(Me.SectionHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.SectionFooter)
		Me.Sections.Add(Me.NonCertifiedDaysOfEnrollmentFooter)
		Me.Sections.Add(Me.DaysOfEnrollmentFooter)
		Me.Sections.Add(Me.DaysOfOperationFooter)
		Me.Sections.Add(Me.DaysOfAttendanceFooter)
		Me.Sections.Add(Me.NoNonCertifiedChildrenFooter)
		Me.Sections.Add(Me.CertifiedFooter)
		Me.Sections.Add(Me.MentalHealthCareFooter)
		Me.Sections.Add(Me.Section8Footer)
		Me.Sections.Add(Me.Section9Footer)
		Me.Sections.Add(Me.Section10Footer)
		Me.Sections.Add(Me.SummaryFooter)
		Me.Sections.Add(Me.PageFooter)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
	"e: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
		CType(Me.txtColumnD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtColumnA, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtColumnB, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtColumnC, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtColumnE, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCertifiedFlag, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SanMateo_Header, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SanFranciso_Header, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSubtitle, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSubtitle_SanFransico, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtContractNumber, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCounty, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtReportMonthEnding, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtReportYear, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtVendorCode, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblFiscalAnalyst, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblContractor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFENVARIOAnalyst, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblPage1_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblPage1_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblPage1_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblPage1_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RenroRio_Header, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCert_Footer, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSection_Footer, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblNoNonCertifiedChildren_First, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblNoNonCertifiedChildren, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCertFlag_Footer, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox97, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox96, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox95, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox90, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox127, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox117, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox107, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox91, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox93, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox92, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox94, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox98, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox99, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox100, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox101, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox102, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox103, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox104, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox105, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox106, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox108, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox109, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox110, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox111, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox112, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox113, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox114, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox115, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox116, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox118, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox119, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox120, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox121, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox122, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox123, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox124, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox125, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox126, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox64, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox69, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox70, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox71, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox72, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox73, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox74, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox75, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox76, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox77, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox78, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox80, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox81, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox130, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox131, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox132, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox137, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox138, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtChildHeader, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGroupHeader, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHeaderTittle, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSectionIPartII, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSectionIIPartII, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblDayOfEnroll, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label299, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label295, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label298, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSectionFlag, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCert_Header, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtMentalHealthCare_Header, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox166, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox168, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox129, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox87, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAdjNonCertDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAdjCertDaysTotal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFiscalCertTotal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCurrentPeriodCertTotal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPriorPeriodCertTotal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox84, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox85, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox86, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox128, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox142, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox143, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox144, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox145, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox146, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox147, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox148, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox149, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox150, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox151, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox152, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox153, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox155, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox156, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox157, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox158, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox163, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox164, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox165, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSectionIVTotalStaffCostTotal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSectionIVTotalStaffCostCurrent, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSectionIVTotalStaffCostPrior, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPriorPeriodDaysOfAttendance, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCurrentDaysOfAttendance, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtDaysOfAttendanceC, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1172, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox161, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox162, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtDaysOfOperationC, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCurrentDaysOfOperation, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPriorDaysOfOperation, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1160, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox83, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox160, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCertifiedTotal_FooterLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTotalDaysOfEnrollmentPrior, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTotalDaysOfEnrollmentCurrent, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTotalDaysOfEnrollmentCumulative, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTotalDaysOfEnrollmentAdjusted, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1137, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox167, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox169, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtMentalHealthCare_Certified_Footer, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNonCertifiedTotal_FooterLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox159, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPriorPeriod, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCurrentPeriod, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFiscalYear, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtMentalHealthCare_NonCertified_Footer, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
	End Sub

End Class
