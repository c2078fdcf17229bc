Partial Public Class FamilyNOAReport_ZENROVEX_Default_Change
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_Default_Change))
        Me.Label512.Left = 1.073278!
        Me.Label512.Name = "Label512"
        Me.Label512.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label512.Tag = ""
        Me.Label512.Text = "Start Date"
        Me.Label512.Top = 6.116666!
        Me.Label512.Width = 0.4791667!
        Me.Label524.Height = 0.1875!
        Me.Label524.HyperLink = Nothing
        Me.Label524.Left = 0.3063611!
        Me.Label524.Name = "Label524"
        Me.Label524.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label524.Tag = ""
        Me.Label524.Text = "Your new child care schedule is attached. The effective date of the schedule is:"
        Me.Label524.Top = 5.335583!
        Me.Label524.Width = 4.944!
        Me.txtPreviousPartTimeRate.DataField = "PreviousRate"
        Me.txtPreviousPartTimeRate.Height = 0.1666667!
        Me.txtPreviousPartTimeRate.Left = 3.708!
        Me.txtPreviousPartTimeRate.Name = "txtPreviousPartTimeRate"
        Me.txtPreviousPartTimeRate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPreviousPartTimeRate.Tag = ""
        Me.txtPreviousPartTimeRate.Text = "PreviousRate"
        Me.txtPreviousPartTimeRate.Top = 4.35!
        Me.txtPreviousPartTimeRate.Width = 1.0!
        Me.Label545.Height = 0.1458333!
        Me.Label545.HyperLink = Nothing
        Me.Label545.Left = 2.354167!
        Me.Label545.Name = "Label545"
        Me.Label545.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label545.Tag = ""
        Me.Label545.Text = "Program Type(s)"
        Me.Label545.Top = 3.90625!
        Me.Label545.Width = 0.7708333!
        Me.Line546.Height = 0.0002501011!
        Me.Line546.Left = 0.417!
        Me.Line546.LineWeight = 0.0!
        Me.Line546.Name = "Line546"
        Me.Line546.Tag = ""
        Me.Line546.Top = 3.906!
        Me.Line546.Width = 4.541333!
        Me.Line546.X1 = 0.417!
        Me.Line546.X2 = 4.958333!
        Me.Line546.Y1 = 3.906!
        Me.Line546.Y2 = 3.90625!
        Me.Label571.Height = 0.2604167!
        Me.Label571.HyperLink = Nothing
        Me.Label571.Left = 5.722!
        Me.Label571.Name = "Label571"
        Me.Label571.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label571.Tag = ""
        Me.Label571.Text = "   Part Time or Full Time "
        Me.Label571.Top = 4.544!
        Me.Label571.Width = 1.510417!
        Me.TxtCurrentPartTimeRate.DataField = "CurrentRate"
        Me.TxtCurrentPartTimeRate.Height = 0.1666667!
        Me.TxtCurrentPartTimeRate.Left = 5.781!
        Me.TxtCurrentPartTimeRate.Name = "TxtCurrentPartTimeRate"
        Me.TxtCurrentPartTimeRate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TxtCurrentPartTimeRate.Tag = ""
        Me.TxtCurrentPartTimeRate.Text = "CurrentRate"
        Me.TxtCurrentPartTimeRate.Top = 4.349583!
        Me.TxtCurrentPartTimeRate.Width = 1.032!
        Me.Label574.Height = 0.1875!
        Me.Label574.HyperLink = Nothing
        Me.Label574.Left = 1.917028!
        Me.Label574.Name = "Label574"
        Me.Label574.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label574.Tag = ""
        Me.Label574.Text = ". The agency's policy for collection of fees is: "
        Me.Label574.Top = 4.741666!
        Me.Label574.Width = 6.083333!
        Me.Label575.Height = 0.1666667!
        Me.Label575.HyperLink = Nothing
        Me.Label575.Left = 1.239944!
        Me.Label575.Name = "Label575"
        Me.Label575.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label575.Tag = ""
        Me.Label575.Text = "Date "
        Me.Label575.Top = 4.91875!
        Me.Label575.Width = 0.3333333!
        Me.Line576.Height = 0.0!
        Me.Line576.Left = 1.000361!
        Me.Line576.LineWeight = 0.0!
        Me.Line576.Name = "Line576"
        Me.Line576.Tag = ""
        Me.Line576.Top = 4.918583!
        Me.Line576.Width = 0.875!
        Me.Line576.X1 = 1.000361!
        Me.Line576.X2 = 1.875361!
        Me.Line576.Y1 = 4.918583!
        Me.Line576.Y2 = 4.918583!
        Me.Label577.Height = 0.1458333!
        Me.Label577.HyperLink = Nothing
        Me.Label577.Left = 5.385778!
        Me.Label577.Name = "Label577"
        Me.Label577.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label577.Tag = ""
        Me.Label577.Text = "Effective Date "
        Me.Label577.Top = 5.491666!
        Me.Label577.Width = 0.6770833!
        Me.Line578.Height = 0.0!
        Me.Line578.Left = 5.250361!
        Me.Line578.LineWeight = 0.0!
        Me.Line578.Name = "Line578"
        Me.Line578.Tag = ""
        Me.Line578.Top = 5.491666!
        Me.Line578.Width = 0.875!
        Me.Line578.X1 = 5.250361!
        Me.Line578.X2 = 6.125361!
        Me.Line578.Y1 = 5.491666!
        Me.Line578.Y2 = 5.491666!
        Me.Label579.Height = 0.1875!
        Me.Label579.HyperLink = Nothing
        Me.Label579.Left = 6.135778!
        Me.Label579.Name = "Label579"
        Me.Label579.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label579.Tag = ""
        Me.Label579.Text = "."
        Me.Label579.Top = 5.325!
        Me.Label579.Width = 0.1666667!
        Me.Label580.Height = 0.1979167!
        Me.Label580.HyperLink = Nothing
        Me.Label580.Left = 0.3336944!
        Me.Label580.Name = "Label580"
        Me.Label580.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label580.Tag = ""
        Me.Label580.Text = "From:"
        Me.Label580.Top = 5.95!
        Me.Label580.Width = 0.4166667!
        Me.Label581.Height = 0.1979167!
        Me.Label581.HyperLink = Nothing
        Me.Label581.Left = 2.073278!
        Me.Label581.Name = "Label581"
        Me.Label581.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label581.Tag = ""
        Me.Label581.Text = "To:"
        Me.Label581.Top = 5.95!
        Me.Label581.Width = 0.4166667!
        Me.Line582.Height = 0.0!
        Me.Line582.Left = 2.504361!
        Me.Line582.LineWeight = 0.0!
        Me.Line582.Name = "Line582"
        Me.Line582.Tag = ""
        Me.Line582.Top = 6.116584!
        Me.Line582.Width = 1.25!
        Me.Line582.X1 = 2.504361!
        Me.Line582.X2 = 3.754361!
        Me.Line582.Y1 = 6.116584!
        Me.Line582.Y2 = 6.116584!
        Me.Label583.Height = 0.1458333!
        Me.Label583.HyperLink = Nothing
        Me.Label583.Left = 2.910611!
        Me.Label583.Name = "Label583"
        Me.Label583.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label583.Tag = ""
        Me.Label583.Text = "End Date"
        Me.Label583.Top = 6.116584!
        Me.Label583.Width = 0.4791667!
        Me.AgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.AgencyCityStateZip.Height = 0.1666667!
        Me.AgencyCityStateZip.Left = 3.895833!
        Me.AgencyCityStateZip.Name = "AgencyCityStateZip"
        Me.AgencyCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.AgencyCityStateZip.Tag = ""
        Me.AgencyCityStateZip.Text = "=[AgencyStreetAddress]+', '+[AgencyCityState]+' '+FormatField([AgencyZip],""ZipCo" &
    "de"")"
        Me.AgencyCityStateZip.Top = 3.041667!
        Me.AgencyCityStateZip.Width = 3.916667!
        Me.AppealDate.DataField = "AppealDate"
        Me.AppealDate.Height = 0.16!
        Me.AppealDate.Left = 3.854!
        Me.AppealDate.Name = "AppealDate"
        Me.AppealDate.OutputFormat = resources.GetString("AppealDate.OutputFormat")
        Me.AppealDate.Style = "color: Black; font-weight: bold; text-align: center; vertical-align: bottom"
        Me.AppealDate.Tag = ""
        Me.AppealDate.Text = "AppealDate"
        Me.AppealDate.Top = 0.823!
        Me.AppealDate.Width = 0.9080002!
        Me.AgencyFeesPolicy.DataField = "AgencyFeesPolicy"
        Me.AgencyFeesPolicy.Height = 0.1666667!
        Me.AgencyFeesPolicy.Left = 0.3336944!
        Me.AgencyFeesPolicy.Name = "AgencyFeesPolicy"
        Me.AgencyFeesPolicy.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.AgencyFeesPolicy.Tag = ""
        Me.AgencyFeesPolicy.Text = "AgencyFeesPolicy"
        Me.AgencyFeesPolicy.Top = 5.033333!
        Me.AgencyFeesPolicy.Width = 7.625!
        Me.TxtLimitedServiceStartDate.DataField = "LimitedServiceStartDate"
        Me.TxtLimitedServiceStartDate.Height = 0.1666667!
        Me.TxtLimitedServiceStartDate.Left = 1.000361!
        Me.TxtLimitedServiceStartDate.Name = "TxtLimitedServiceStartDate"
        Me.TxtLimitedServiceStartDate.OutputFormat = resources.GetString("TxtLimitedServiceStartDate.OutputFormat")
        Me.TxtLimitedServiceStartDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.TxtLimitedServiceStartDate.Tag = ""
        Me.TxtLimitedServiceStartDate.Text = "LimitedServiceStartDate"
        Me.TxtLimitedServiceStartDate.Top = 5.929583!
        Me.TxtLimitedServiceStartDate.Width = 0.6666667!
        Me.TxtLimitedServiceStopDate.DataField = "LimitedServiceStopDate"
        Me.TxtLimitedServiceStopDate.Height = 0.1666667!
        Me.TxtLimitedServiceStopDate.Left = 2.785611!
        Me.TxtLimitedServiceStopDate.Name = "TxtLimitedServiceStopDate"
        Me.TxtLimitedServiceStopDate.OutputFormat = resources.GetString("TxtLimitedServiceStopDate.OutputFormat")
        Me.TxtLimitedServiceStopDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.TxtLimitedServiceStopDate.Tag = ""
        Me.TxtLimitedServiceStopDate.Text = "LimitedServiceStopDate"
        Me.TxtLimitedServiceStopDate.Top = 5.929501!
        Me.TxtLimitedServiceStopDate.Width = 0.6666667!
        Me.TxtScheduleEffectiveDate.DataField = "ScheduleEffectiveDate"
        Me.TxtScheduleEffectiveDate.Height = 0.1666667!
        Me.TxtScheduleEffectiveDate.Left = 5.375361!
        Me.TxtScheduleEffectiveDate.Name = "TxtScheduleEffectiveDate"
        Me.TxtScheduleEffectiveDate.OutputFormat = resources.GetString("TxtScheduleEffectiveDate.OutputFormat")
        Me.TxtScheduleEffectiveDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.TxtScheduleEffectiveDate.Tag = ""
        Me.TxtScheduleEffectiveDate.Text = "ScheduleEffectiveDate"
        Me.TxtScheduleEffectiveDate.Top = 5.307583!
        Me.TxtScheduleEffectiveDate.Width = 0.6666667!
        Me.TxtPrograms.DataField = "Programs"
        Me.TxtPrograms.Height = 0.1666667!
        Me.TxtPrograms.Left = 0.5!
        Me.TxtPrograms.Name = "TxtPrograms"
        Me.TxtPrograms.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.TxtPrograms.Tag = ""
        Me.TxtPrograms.Text = "Programs"
        Me.TxtPrograms.Top = 3.71875!
        Me.TxtPrograms.Width = 4.416667!
        Me.TxtFamilyFeeEffectiveDate.DataField = "FamilyFeeEffectiveDate"
        Me.TxtFamilyFeeEffectiveDate.Height = 0.1666667!
        Me.TxtFamilyFeeEffectiveDate.Left = 1.0!
        Me.TxtFamilyFeeEffectiveDate.Name = "TxtFamilyFeeEffectiveDate"
        Me.TxtFamilyFeeEffectiveDate.OutputFormat = resources.GetString("TxtFamilyFeeEffectiveDate.OutputFormat")
        Me.TxtFamilyFeeEffectiveDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.TxtFamilyFeeEffectiveDate.Tag = ""
        Me.TxtFamilyFeeEffectiveDate.Text = "FamilyFeeEffectiveDate"
        Me.TxtFamilyFeeEffectiveDate.Top = 4.731!
        Me.TxtFamilyFeeEffectiveDate.Width = 0.8333333!
        Me.txtFamilyID_FeeHeader.DataField = "FamilyID"
        Me.txtFamilyID_FeeHeader.Height = 0.1666667!
        Me.txtFamilyID_FeeHeader.Left = 2.760417!
        Me.txtFamilyID_FeeHeader.Name = "txtFamilyID_FeeHeader"
        Me.txtFamilyID_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFamilyID_FeeHeader.Tag = ""
        Me.txtFamilyID_FeeHeader.Text = "FamilyID"
        Me.txtFamilyID_FeeHeader.Top = 3.520833!
        Me.txtFamilyID_FeeHeader.Visible = False
        Me.txtFamilyID_FeeHeader.Width = 0.375!
        Me.txtEffectiveDate_FeeHeader.DataField = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Height = 0.1666667!
        Me.txtEffectiveDate_FeeHeader.Left = 3.21875!
        Me.txtEffectiveDate_FeeHeader.Name = "txtEffectiveDate_FeeHeader"
        Me.txtEffectiveDate_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtEffectiveDate_FeeHeader.Tag = ""
        Me.txtEffectiveDate_FeeHeader.Text = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Top = 3.520833!
        Me.txtEffectiveDate_FeeHeader.Visible = False
        Me.txtEffectiveDate_FeeHeader.Width = 0.375!
        Me.CheckBox8.DataField = "ApprovedLimitedTermServices"
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 0.08366112!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox1"
        Me.CheckBox8.Top = 5.731283!
        Me.CheckBox8.Width = 0.1806!
        Me.CheckBox9.DataField = "ChildScheduleAttached"
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 0.08366112!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox1"
        Me.CheckBox9.Top = 5.356283!
        Me.CheckBox9.Width = 0.1806!
        Me.CheckBox10.DataField = "FamilyFeeRateChanged"
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 0.08366112!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox1"
        Me.CheckBox10.Top = 4.397883!
        Me.CheckBox10.Width = 0.1806!
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.333361!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 5.220583!
        Me.Line1.Width = 7.625!
        Me.Line1.X1 = 0.333361!
        Me.Line1.X2 = 7.958361!
        Me.Line1.Y1 = 5.220583!
        Me.Line1.Y2 = 5.220583!
        Me.Footer1.Height = 0.0!
        Me.Footer1.Name = "Footer1"
        'FamilyNOAReport_ZENROVEX_Default_Change
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.Header2)
        Me.Sections.Add(Me.Header3)
        Me.Sections.Add(Me.Header4)
        Me.Sections.Add(Me.Header5)
        Me.Sections.Add(Me.Header6)
        Me.Sections.Add(Me.Header7)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.Footer7)
        Me.Sections.Add(Me.Footer6)
        Me.Sections.Add(Me.Footer5)
        Me.Sections.Add(Me.Footer4)
        Me.Sections.Add(Me.Footer3)
        Me.Sections.Add(Me.Footer2)
        Me.Sections.Add(Me.Footer1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal" &
            "; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label544, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label443, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label444, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label548, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label549, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label551, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label553, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label555, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label560, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label562, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label563, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label565, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label567, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label568, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label569, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label587, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCurrentFamilySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCurrentFamilyIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPreviousFamilySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPreviousFamilyIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPreviousNeedStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCurrentNeedStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPreviousEligibility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCurrentEligibility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOAText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label432, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label425, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label372, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrackingNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label490, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GivenDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailedDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text596, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealsFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealsEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text589, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text317, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label448, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label449, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label450, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label452, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label453, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label389, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label280, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label285, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text315, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealsContactPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label323, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text332, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label386, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label434, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text435, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label454, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label455, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label456, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label457, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label458, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label460, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label461, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label463, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label471, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label473, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label475, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label476, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label477, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label478, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label479, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label530, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HearingAgencyZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label451, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HearingAgencyStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppealsContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label534, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label537, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label538, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label594, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label414, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChangeEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimaryHomePhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label423, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label430, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label482, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label499, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label506, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label507, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label512, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreviousPartTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label545, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label571, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCurrentPartTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label577, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label580, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label583, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppealDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyFeesPolicy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtLimitedServiceStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtLimitedServiceStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtScheduleEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPrograms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
