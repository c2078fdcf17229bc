Partial Class AttendanceFiscalReport_Detail
	Inherits GrapeCity.ActiveReports.SectionReport

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart7()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceFiscalReport_Detail))
    CType(Me.TextBox18,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.TextBox18,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.TextBox18,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterTANFStartDate"
    Me.TextBox18.DistinctField = ""
    CType(Me.TextBox18,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
    CType(Me.TextBox18,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.667!
    CType(Me.TextBox18,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox18"
    Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
    Me.TextBox18.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s"& _ 
    "ize: 8pt; font-weight: normal; text-align: left"
    Me.TextBox18.SummaryGroup = ""
    CType(Me.TextBox18,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.TextBox18.Text = Nothing
    CType(Me.TextBox18,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6256667!
    CType(Me.TextBox18,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.208!
    CType(Me.Label10,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
    Me.Label10.HyperLink = Nothing
    CType(Me.Label10,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.241!
    CType(Me.Label10,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label10"
    Me.Label10.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon"& _ 
    "t-size: 8pt; font-weight: bold; text-align: left"
    CType(Me.Label10,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label10.Text = "TANF Start Date:"
    CType(Me.Label10,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6256667!
    CType(Me.Label10,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.312!
    CType(Me.TextBox19,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.TextBox19,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.TextBox19,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.TextBox19,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    CType(Me.TextBox19,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FilterTANFStopDate"
    Me.TextBox19.DistinctField = ""
    CType(Me.TextBox19,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
    CType(Me.TextBox19,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.666!
    CType(Me.TextBox19,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox19"
    Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
    Me.TextBox19.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s"& _ 
    "ize: 8pt; font-weight: normal; text-align: left"
    Me.TextBox19.SummaryGroup = ""
    CType(Me.TextBox19,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.TextBox19.Text = Nothing
    CType(Me.TextBox19,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.8546667!
    CType(Me.TextBox19,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.208!
    CType(Me.Label11,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.167!
    Me.Label11.HyperLink = Nothing
    CType(Me.Label11,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.24!
    CType(Me.Label11,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label11"
    Me.Label11.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon"& _ 
    "t-size: 8pt; font-weight: bold; text-align: left"
    CType(Me.Label11,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    Me.Label11.Text = "TANF Stop Date:"
    CType(Me.Label11,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.8546667!
    CType(Me.Label11,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.312!
    '
    'GroupFooter1
    '
    Me.GroupFooter1.Height = 0!
    CType(Me.GroupFooter1,GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupFooter1"
    '
    'AttendanceFiscalReport_Detail
    '
    Me.MasterReport = false
    Me.PageSettings.Margins.Bottom = 0.25!
    Me.PageSettings.Margins.Left = 0.5!
    Me.PageSettings.Margins.Right = 0.5!
    Me.PageSettings.Margins.Top = 0.25!
    Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
    Me.PageSettings.PaperHeight = 11.0!
    Me.PageSettings.PaperWidth = 8.5!
    Me.PrintWidth = 10.0!
    Me.Sections.Add(Me.ReportHeader)
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.CriteriaHeader)
    Me.Sections.Add(Me.Group1_Header)
    Me.Sections.Add(Me.Group2_Header)
    Me.Sections.Add(Me.Group3_Header)
    Me.Sections.Add(Me.CertifiedHeader)
    Me.Sections.Add(Me.TANFHeader)
    Me.Sections.Add(Me.AgeGroupCodeHeader)
    Me.Sections.Add(Me.SpecialNeedsHeader)
    Me.Sections.Add(Me.CareTimeCodeHeader)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.CareTimeCodeFooter)
    Me.Sections.Add(Me.SpecialNeedsFooter)
    Me.Sections.Add(Me.AgeGroupCodeFooter)
    Me.Sections.Add(Me.TANFFooter)
    Me.Sections.Add(Me.CertifiedFooter)
    Me.Sections.Add(Me.Group3_Footer)
    Me.Sections.Add(Me.Group2_Footer)
    Me.Sections.Add(Me.Group1_Footer)
    Me.Sections.Add(Me.GroupFooter1)
    Me.Sections.Add(Me.PageFooter)
    Me.Sections.Add(Me.ReportFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font"& _ 
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Hea"& _ 
            "ding2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
    CType(Me.txtAdjustmentFactor,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtChildName,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtHours,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth1,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth2,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth3,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth4,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth5,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth6,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtCumulativeEnrollment,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtAdjustedDaysOfEnrollment,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label231,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.lblDataSource,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtAgencyName,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtSemester,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtEffectiveDate,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtClassroomID_rptHeader,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtProgramID_rptHeader,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtProviderID_rptHeader,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label506,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label500,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text441,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text443,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text445,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text447,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text449,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text451,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text453,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text458,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label459,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label463,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth1EndFooter,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth2EndFooter,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth3EndFooter,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth4EndFooter,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth5EndFooter,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth6EndFooter,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtProgramName,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text414,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text416,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text418,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text420,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text422,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text424,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text426,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text431,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label432,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtProgramNameSubtotal,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.G1_Subtotal,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text428,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox7,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox8,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox9,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox10,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox11,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox12,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtProviderName,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text390,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text392,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text394,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text396,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text398,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text400,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text402,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text407,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label408,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtProviderNameSubtotal,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.G3_Subtotal,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text404,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtCertified,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtAgeGroup,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label269,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text366,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text368,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text370,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text372,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text374,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text376,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text378,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Text383,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label384,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtAgeGroupSubtotal,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label388,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtAdjustmentFactorSummary_AgeGroup,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.lblSpecialNeeds,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtSpecialNeeds,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.lblAdjustedDaysOfEnrollment,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.lblAdjustmentFactor,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label301,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label295,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.lblHours,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.lblChildName,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label271,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtEnrolledStatus,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth1End,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth2End,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth3End,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth4End,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth5End,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth6End,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtTotalMonth1,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtTotal2,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth3Total,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth4Total,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth5Total,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtMonth6Total,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtTotalCumulativeEnrollment,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtCalculatedRevenue,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label352,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtAdjustmentFactorSummary,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtTotalAdjustedDaysOfEnrollment,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtTANF,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label151,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtFilterClassroom,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label27,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtFilterDataSource,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label39,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtFilterProgramGroup,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label41,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtFilterProgram,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label47,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtFilterStartDate,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label54,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label48,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtFilterProvider,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtFilterAgencyOwned,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtFilterDivision,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtFilterStopDate,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox13,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox14,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox15,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox16,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox17,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox18,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox19,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me,System.ComponentModel.ISupportInitialize).EndInit
  End Sub
End Class
