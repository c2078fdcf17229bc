Partial Public Class AttendanceFiscal_DORTANOR_Report_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceFiscal_DORTANOR_Report_Detail))
        Me.TextBox18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.DataField = "FilterTANFStartDate"
        Me.TextBox18.DistinctField = ""
        Me.TextBox18.Height = 0.167!
        Me.TextBox18.Left = 8.667!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.TextBox18.SummaryGroup = ""
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = Nothing
        Me.TextBox18.Top = 0.6256667!
        Me.TextBox18.Width = 1.208!
        '
        'Label10
        '
        Me.Label10.Height = 0.167!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.241!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "TANF Start Date:"
        Me.Label10.Top = 0.6256667!
        Me.Label10.Width = 1.312!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.DataField = "FilterTANFStopDate"
        Me.TextBox19.DistinctField = ""
        Me.TextBox19.Height = 0.167!
        Me.TextBox19.Left = 8.666!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.TextBox19.SummaryGroup = ""
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = Nothing
        Me.TextBox19.Top = 0.8546667!
        Me.TextBox19.Width = 1.208!
        '
        'Label11
        '
        Me.Label11.Height = 0.167!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 7.24!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "TANF Stop Date:"
        Me.Label11.Top = 0.8546667!
        Me.Label11.Width = 1.312!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'MentalHealthCareHeader
        '
        Me.MentalHealthCareHeader.DataField = "MentalHealthCare"
        Me.MentalHealthCareHeader.Height = 0!
        Me.MentalHealthCareHeader.Name = "MentalHealthCareHeader"
        '
        'txtMentalHealthCareDescription
        '
        Me.txtMentalHealthCareDescription.DataField = "MentalHealthCareDescription"
        Me.txtMentalHealthCareDescription.Height = 0.2083333!
        Me.txtMentalHealthCareDescription.Left = 0!
        Me.txtMentalHealthCareDescription.Name = "txtMentalHealthCareDescription"
        Me.txtMentalHealthCareDescription.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtMentalHealthCareDescription.Tag = ""
        Me.txtMentalHealthCareDescription.Text = "MentalHealthCareDescription"
        Me.txtMentalHealthCareDescription.Top = 0!
        Me.txtMentalHealthCareDescription.Width = 10.0!
        '
        'MentalHealthCareFooter
        '
        Me.MentalHealthCareFooter.Height = 0!
        Me.MentalHealthCareFooter.Name = "MentalHealthCareFooter"
        '
        'AttendanceFiscal_DORTANOR_Report_Detail
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.042!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.Group1_Header)
        Me.Sections.Add(Me.Group2_Header)
        Me.Sections.Add(Me.Group3_Header)
        Me.Sections.Add(Me.MentalHealthCareHeader)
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
        Me.Sections.Add(Me.MentalHealthCareFooter)
        Me.Sections.Add(Me.Group3_Footer)
        Me.Sections.Add(Me.Group2_Footer)
        Me.Sections.Add(Me.Group1_Footer)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtAdjustmentFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCumulativeEnrollment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdjustedDaysOfEnrollment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDataSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSemester, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroomID_rptHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramID_rptHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID_rptHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label506, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text441, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text443, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text445, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text449, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text451, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text453, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text458, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label459, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label463, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth1EndFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth2EndFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth3EndFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth4EndFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth5EndFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth6EndFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text414, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text416, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text418, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text420, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text422, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text424, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text426, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text431, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label432, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramNameSubtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G1_Subtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text428, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text390, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text392, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text394, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text396, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text398, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text400, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text402, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text407, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderNameSubtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G3_Subtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text404, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCertified, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgeGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label269, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text366, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text372, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text374, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text376, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text378, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgeGroupSubtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdjustmentFactorSummary_AgeGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSpecialNeeds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialNeeds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdjustedDaysOfEnrollment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdjustmentFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnrolledStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth1End, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth2End, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth3End, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth4End, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth5End, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth6End, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalMonth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth3Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth4Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth5Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth6Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalCumulativeEnrollment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalculatedRevenue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdjustmentFactorSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalAdjustedDaysOfEnrollment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTANF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterClassroom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterDataSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterProgramGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterAgencyOwned, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterDivision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMentalHealthCareDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
