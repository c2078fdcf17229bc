Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Export.Pdf
Imports System.Drawing
Partial Public Class FamilyNOAReport_ZENROVEX_Default_Change
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_Default_Change))
        '
        'Label562
        '
        Me.Label562.Tag = ""
        Me.Label562.Text = "Previous Income"
        Me.Label562.Top = 2.168517!
        Me.Label562.Width = 0.9479167!
        '
        'Label563
        '
        Me.Label563.Height = 0.1979167!
        Me.Label563.HyperLink = Nothing
        Me.Label563.Left = 3.9687!
        Me.Label563.Name = "Label563"
        Me.Label563.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label563.Tag = ""
        Me.Label563.Text = "to"
        Me.Label563.Top = 2.00185!
        Me.Label563.Width = 0.1979167!
        '
        'Line564
        '
        Me.Line564.Height = 0!
        Me.Line564.Left = 2.349256!
        Me.Line564.LineWeight = 0!
        Me.Line564.Name = "Line564"
        Me.Line564.Tag = ""
        Me.Line564.Top = 2.1581!
        Me.Line564.Width = 1.5!
        Me.Line564.X1 = 2.349256!
        Me.Line564.X2 = 3.849256!
        Me.Line564.Y1 = 2.1581!
        Me.Line564.Y2 = 2.1581!
        '
        'Label565
        '
        Me.Label565.Height = 0.1458333!
        Me.Label565.HyperLink = Nothing
        Me.Label565.Left = 4.468699!
        Me.Label565.Name = "Label565"
        Me.Label565.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label565.Tag = ""
        Me.Label565.Text = "Current Income"
        Me.Label565.Top = 2.168517!
        Me.Label565.Width = 0.9479167!
        '
        'Label567
        '
        Me.Label567.Height = 0.1875!
        Me.Label567.HyperLink = Nothing
        Me.Label567.Left = 6.239916!
        Me.Label567.Name = "Label567"
        Me.Label567.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label567.Tag = ""
        Me.Label567.Text = "."
        Me.Label567.Top = 1.303084!
        Me.Label567.Width = 0.21875!
        '
        'Label568
        '
        Me.Label568.Height = 0.1875!
        Me.Label568.HyperLink = Nothing
        Me.Label568.Left = 5.437417!
        Me.Label568.Name = "Label568"
        Me.Label568.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label568.Tag = ""
        Me.Label568.Text = "."
        Me.Label568.Top = 1.62675!
        Me.Label568.Width = 0.1666667!
        '
        'Label569
        '
        Me.Label569.Height = 0.1666667!
        Me.Label569.HyperLink = Nothing
        Me.Label569.Left = 5.812449!
        Me.Label569.Name = "Label569"
        Me.Label569.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label569.Tag = ""
        Me.Label569.Text = "."
        Me.Label569.Top = 2.00185!
        Me.Label569.Width = 0.1666667!
        '
        'Line585
        '
        Me.Line585.Height = 0.0003330708!
        Me.Line585.Left = 3.999917!
        Me.Line585.LineWeight = 0!
        Me.Line585.Name = "Line585"
        Me.Line585.Tag = ""
        Me.Line585.Top = 1.145667!
        Me.Line585.Width = 3.818749!
        Me.Line585.X1 = 3.999917!
        Me.Line585.X2 = 7.818666!
        Me.Line585.Y1 = 1.145667!
        Me.Line585.Y2 = 1.146!
        '
        'Label586
        '
        Me.Label586.Height = 0.1875!
        Me.Label586.HyperLink = Nothing
        Me.Label586.Left = 7.812834!
        Me.Label586.Name = "Label586"
        Me.Label586.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label586.Tag = ""
        Me.Label586.Text = "."
        Me.Label586.Top = 1.030167!
        Me.Label586.Width = 0.1666667!
        '
        'Label587
        '
        Me.Label587.Height = 0.1875!
        Me.Label587.HyperLink = Nothing
        Me.Label587.Left = 6.8125!
        Me.Label587.Name = "Label587"
        Me.Label587.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label587.Tag = ""
        Me.Label587.Text = "."
        Me.Label587.Top = 0.5833333!
        Me.Label587.Width = 0.1455002!
        '
        'Line588
        '
        Me.Line588.Height = 0!
        Me.Line588.Left = 2.32325!
        Me.Line588.LineWeight = 0!
        Me.Line588.Name = "Line588"
        Me.Line588.Tag = ""
        Me.Line588.Top = 1.428084!
        Me.Line588.Width = 3.864584!
        Me.Line588.X1 = 2.32325!
        Me.Line588.X2 = 6.187834!
        Me.Line588.Y1 = 1.428084!
        Me.Line588.Y2 = 1.428084!
        '
        'TxtCurrentFamilySize
        '
        Me.TxtCurrentFamilySize.CanGrow = False
        Me.TxtCurrentFamilySize.DataField = "CurrentFamilySize"
        Me.TxtCurrentFamilySize.Height = 0.1455001!
        Me.TxtCurrentFamilySize.Left = 4.353917!
        Me.TxtCurrentFamilySize.Name = "TxtCurrentFamilySize"
        Me.TxtCurrentFamilySize.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TxtCurrentFamilySize.Tag = ""
        Me.TxtCurrentFamilySize.Text = "CurrentFamilySize"
        Me.TxtCurrentFamilySize.Top = 1.595667!
        Me.TxtCurrentFamilySize.Width = 0.4583333!
        '
        'TxtCurrentFamilyIncome
        '
        Me.TxtCurrentFamilyIncome.CanGrow = False
        Me.TxtCurrentFamilyIncome.DataField = "CurrentFamilyIncome"
        Me.TxtCurrentFamilyIncome.Height = 0.15625!
        Me.TxtCurrentFamilyIncome.Left = 4.562449!
        Me.TxtCurrentFamilyIncome.Name = "TxtCurrentFamilyIncome"
        Me.TxtCurrentFamilyIncome.OutputFormat = resources.GetString("TxtCurrentFamilyIncome.OutputFormat")
        Me.TxtCurrentFamilyIncome.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TxtCurrentFamilyIncome.Tag = ""
        Me.TxtCurrentFamilyIncome.Text = "CurrentFamilyIncome"
        Me.TxtCurrentFamilyIncome.Top = 1.979667!
        Me.TxtCurrentFamilyIncome.Width = 0.75!
        '
        'TxtPreviousFamilySize
        '
        Me.TxtPreviousFamilySize.CanGrow = False
        Me.TxtPreviousFamilySize.DataField = "PreviousFamilySize"
        Me.TxtPreviousFamilySize.Height = 0.15625!
        Me.TxtPreviousFamilySize.Left = 2.582917!
        Me.TxtPreviousFamilySize.Name = "TxtPreviousFamilySize"
        Me.TxtPreviousFamilySize.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TxtPreviousFamilySize.Tag = ""
        Me.TxtPreviousFamilySize.Text = "PreviousFamilySize"
        Me.TxtPreviousFamilySize.Top = 1.584667!
        Me.TxtPreviousFamilySize.Width = 0.4583333!
        '
        'TxtPreviousFamilyIncome
        '
        Me.TxtPreviousFamilyIncome.CanGrow = False
        Me.TxtPreviousFamilyIncome.DataField = "PreviousFamilyIncome"
        Me.TxtPreviousFamilyIncome.Height = 0.1560001!
        Me.TxtPreviousFamilyIncome.Left = 2.635117!
        Me.TxtPreviousFamilyIncome.Name = "TxtPreviousFamilyIncome"
        Me.TxtPreviousFamilyIncome.OutputFormat = resources.GetString("TxtPreviousFamilyIncome.OutputFormat")
        Me.TxtPreviousFamilyIncome.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TxtPreviousFamilyIncome.Tag = ""
        Me.TxtPreviousFamilyIncome.Text = "PreviousFamilyIncome"
        Me.TxtPreviousFamilyIncome.Top = 1.979667!
        Me.TxtPreviousFamilyIncome.Width = 0.9480002!
        '
        'TxtPreviousNeedStatus
        '
        Me.TxtPreviousNeedStatus.CanGrow = False
        Me.TxtPreviousNeedStatus.DataField = "PreviousNeedStatus"
        Me.TxtPreviousNeedStatus.Height = 0.15625!
        Me.TxtPreviousNeedStatus.Left = 3.812!
        Me.TxtPreviousNeedStatus.Name = "TxtPreviousNeedStatus"
        Me.TxtPreviousNeedStatus.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; white-sp" &
    "ace: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TxtPreviousNeedStatus.Tag = ""
        Me.TxtPreviousNeedStatus.Text = "PreviousNeedStatus"
        Me.TxtPreviousNeedStatus.Top = 0.323!
        Me.TxtPreviousNeedStatus.Width = 3.833333!
        '
        'TxtCurrentNeedStatus
        '
        Me.TxtCurrentNeedStatus.CanGrow = False
        Me.TxtCurrentNeedStatus.DataField = "CurrentNeedStatus"
        Me.TxtCurrentNeedStatus.Height = 0.1458333!
        Me.TxtCurrentNeedStatus.Left = 2.427!
        Me.TxtCurrentNeedStatus.Name = "TxtCurrentNeedStatus"
        Me.TxtCurrentNeedStatus.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TxtCurrentNeedStatus.Tag = ""
        Me.TxtCurrentNeedStatus.Text = "CurrentNeedStatus"
        Me.TxtCurrentNeedStatus.Top = 0.59!
        Me.TxtCurrentNeedStatus.Width = 4.333333!
        '
        'TxtPreviousEligibility
        '
        Me.TxtPreviousEligibility.CanGrow = False
        Me.TxtPreviousEligibility.DataField = "PreviousEligibility"
        Me.TxtPreviousEligibility.Height = 0.15625!
        Me.TxtPreviousEligibility.Left = 4.020916!
        Me.TxtPreviousEligibility.Name = "TxtPreviousEligibility"
        Me.TxtPreviousEligibility.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TxtPreviousEligibility.Tag = ""
        Me.TxtPreviousEligibility.Text = "PreviousEligibility"
        Me.TxtPreviousEligibility.Top = 0.9646671!
        Me.TxtPreviousEligibility.Width = 3.666!
        '
        'TxtCurrentEligibility
        '
        Me.TxtCurrentEligibility.CanGrow = False
        Me.TxtCurrentEligibility.DataField = "CurrentEligibility"
        Me.TxtCurrentEligibility.Height = 0.15625!
        Me.TxtCurrentEligibility.Left = 2.406584!
        Me.TxtCurrentEligibility.Name = "TxtCurrentEligibility"
        Me.TxtCurrentEligibility.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TxtCurrentEligibility.Tag = ""
        Me.TxtCurrentEligibility.Text = "CurrentEligibility"
        Me.TxtCurrentEligibility.Top = 1.244667!
        Me.TxtCurrentEligibility.Width = 2.958333!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "FamilyIncomeChanged"
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 0.3059167!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 2.022667!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "EligibilityChanged"
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 0.3059167!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox1"
        Me.CheckBox4.Top = 1.011667!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "FamilySizeChanged"
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 0.3059167!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox1"
        Me.CheckBox5.Top = 1.667667!
        Me.CheckBox5.Width = 0.1806!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "NeedStatusChanged"
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 0.323!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox1"
        Me.CheckBox6.Top = 0.354!
        Me.CheckBox6.Width = 0.1806!
        '
        'Label1
        '
        Me.Label1.Height = 0.1979167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.196917!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "$"
        Me.Label1.Top = 2.001667!
        Me.Label1.Width = 0.1979167!
        '
        'Footer2
        '
        Me.Footer2.Height = 0!
        Me.Footer2.Name = "Footer2"
        '
        'Header3
        '
        Me.Header3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label227, Me.NOAText})
        Me.Header3.Height = 0.5180554!
        Me.Header3.Name = "Header3"
        '
        'Label227
        '
        Me.Label227.Height = 0.1979167!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 0.02013889!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label227.Tag = ""
        Me.Label227.Text = "5. ADDITIONAL INFORMATION:"
        Me.Label227.Top = 0.04166668!
        Me.Label227.Width = 5.416667!
        '
        'NOAText
        '
        Me.NOAText.CanGrow = False
        Me.NOAText.DataField = "NOAText"
        Me.NOAText.Height = 0.3013889!
        Me.NOAText.Left = 0.04166668!
        Me.NOAText.Name = "NOAText"
        Me.NOAText.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.NOAText.Tag = ""
        Me.NOAText.Text = "NOAText"
        Me.NOAText.Top = 0.2083333!
        Me.NOAText.Width = 7.958333!
        '
        'Footer3
        '
        Me.Footer3.Height = 0!
        Me.Footer3.Name = "Footer3"
        '
        'Header4
        '
        Me.Header4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label264, Me.Line267, Me.Line268, Me.Line269, Me.Label432, Me.txtFamilyID, Me.Label425, Me.Label372, Me.txtTrackingNumber, Me.Label183, Me.Label198, Me.Label182, Me.Label186, Me.Label489, Me.Label490, Me.Label491, Me.Label492, Me.Line493, Me.Line494, Me.Line495, Me.GivenDate, Me.MailedDate, Me.chckMail, Me.CheckBox2})
        Me.Header4.Height = 0.90625!
        Me.Header4.Name = "Header4"
        '
        'Label264
        '
        Me.Label264.Height = 0.2083333!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.04166668!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "6. ISSUANCE:"
        Me.Label264.Top = 0.04166668!
        Me.Label264.Width = 2.833333!
        '
        'Line267
        '
        Me.Line267.Height = 0!
        Me.Line267.Left = 2.010417!
        Me.Line267.LineWeight = 0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 0.5!
        Me.Line267.Width = 0.625!
        Me.Line267.X1 = 2.010417!
        Me.Line267.X2 = 2.635417!
        Me.Line267.Y1 = 0.5!
        Me.Line267.Y2 = 0.5!
        '
        'Line268
        '
        Me.Line268.Height = 0!
        Me.Line268.Left = 1.135417!
        Me.Line268.LineWeight = 0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 0.5!
        Me.Line268.Width = 0.75!
        Me.Line268.X1 = 1.135417!
        Me.Line268.X2 = 1.885417!
        Me.Line268.Y1 = 0.5!
        Me.Line268.Y2 = 0.5!
        '
        'Line269
        '
        Me.Line269.Height = 0!
        Me.Line269.Left = 5.583333!
        Me.Line269.LineWeight = 0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 0.4993055!
        Me.Line269.Width = 1.429862!
        Me.Line269.X1 = 5.583333!
        Me.Line269.X2 = 7.013195!
        Me.Line269.Y1 = 0.4993055!
        Me.Line269.Y2 = 0.4993055!
        '
        'Label432
        '
        Me.Label432.Height = 0.1666667!
        Me.Label432.HyperLink = Nothing
        Me.Label432.Left = 6.625!
        Me.Label432.Name = "Label432"
        Me.Label432.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label432.Tag = ""
        Me.Label432.Text = "Family ID:"
        Me.Label432.Top = 0.7395833!
        Me.Label432.Width = 0.59375!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 7.229167!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.7395833!
        Me.txtFamilyID.Width = 0.7083333!
        '
        'Label425
        '
        Me.Label425.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label425.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label425.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label425.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label425.Height = 0.4993055!
        Me.Label425.HyperLink = Nothing
        Me.Label425.Left = 3.604167!
        Me.Label425.Name = "Label425"
        Me.Label425.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label425.Tag = ""
        Me.Label425.Text = "  "
        Me.Label425.Top = 0.21875!
        Me.Label425.Width = 4.354167!
        '
        'Label372
        '
        Me.Label372.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label372.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label372.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label372.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label372.Height = 0.5!
        Me.Label372.HyperLink = Nothing
        Me.Label372.Left = 0.04166668!
        Me.Label372.Name = "Label372"
        Me.Label372.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label372.Tag = ""
        Me.Label372.Text = "  "
        Me.Label372.Top = 0.21875!
        Me.Label372.Width = 3.5625!
        '
        'txtTrackingNumber
        '
        Me.txtTrackingNumber.CanGrow = False
        Me.txtTrackingNumber.DataField = "TrackingNumber"
        Me.txtTrackingNumber.Height = 0.1666667!
        Me.txtTrackingNumber.Left = 5.583333!
        Me.txtTrackingNumber.Name = "txtTrackingNumber"
        Me.txtTrackingNumber.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtTrackingNumber.Tag = ""
        Me.txtTrackingNumber.Text = "TrackingNumber"
        Me.txtTrackingNumber.Top = 0.3125!
        Me.txtTrackingNumber.Width = 1.375!
        '
        'Label183
        '
        Me.Label183.Height = 0.15625!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 2.0!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Parent initials"
        Me.Label183.Top = 0.5104167!
        Me.Label183.Width = 0.625!
        '
        'Label198
        '
        Me.Label198.Height = 0.15625!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 5.59375!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label198.Tag = ""
        Me.Label198.Text = "Tracking No. (if applicable)"
        Me.Label198.Top = 0.5104167!
        Me.Label198.Width = 1.291667!
        '
        'Label182
        '
        Me.Label182.Height = 0.1666667!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 0.28125!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label182.Tag = ""
        Me.Label182.Text = "Given to Parent: "
        Me.Label182.Top = 0.3333333!
        Me.Label182.Width = 0.84375!
        '
        'Label186
        '
        Me.Label186.Height = 0.1666667!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 3.822917!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label186.Tag = ""
        Me.Label186.Text = "Mailed to Parent:"
        Me.Label186.Top = 0.3333333!
        Me.Label186.Width = 0.8854167!
        '
        'Label489
        '
        Me.Label489.Height = 0.15625!
        Me.Label489.HyperLink = Nothing
        Me.Label489.Left = 7.197917!
        Me.Label489.Name = "Label489"
        Me.Label489.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label489.Tag = ""
        Me.Label489.Text = "Agency Initials"
        Me.Label489.Top = 0.5104167!
        Me.Label489.Width = 0.7083333!
        '
        'Label490
        '
        Me.Label490.Height = 0.15625!
        Me.Label490.HyperLink = Nothing
        Me.Label490.Left = 4.75!
        Me.Label490.Name = "Label490"
        Me.Label490.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label490.Tag = ""
        Me.Label490.Text = "Date"
        Me.Label490.Top = 0.5104167!
        Me.Label490.Width = 0.4166667!
        '
        'Label491
        '
        Me.Label491.Height = 0.15625!
        Me.Label491.HyperLink = Nothing
        Me.Label491.Left = 1.15625!
        Me.Label491.Name = "Label491"
        Me.Label491.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label491.Tag = ""
        Me.Label491.Text = "Date"
        Me.Label491.Top = 0.5104167!
        Me.Label491.Width = 0.4166667!
        '
        'Label492
        '
        Me.Label492.Height = 0.15625!
        Me.Label492.HyperLink = Nothing
        Me.Label492.Left = 2.791667!
        Me.Label492.Name = "Label492"
        Me.Label492.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label492.Tag = ""
        Me.Label492.Text = "Agency Initials"
        Me.Label492.Top = 0.5104167!
        Me.Label492.Width = 0.7083333!
        '
        'Line493
        '
        Me.Line493.Height = 0!
        Me.Line493.Left = 2.791667!
        Me.Line493.LineWeight = 0!
        Me.Line493.Name = "Line493"
        Me.Line493.Tag = ""
        Me.Line493.Top = 0.5!
        Me.Line493.Width = 0.707638!
        Me.Line493.X1 = 2.791667!
        Me.Line493.X2 = 3.499305!
        Me.Line493.Y1 = 0.5!
        Me.Line493.Y2 = 0.5!
        '
        'Line494
        '
        Me.Line494.Height = 0!
        Me.Line494.Left = 4.75!
        Me.Line494.LineWeight = 0!
        Me.Line494.Name = "Line494"
        Me.Line494.Tag = ""
        Me.Line494.Top = 0.4993055!
        Me.Line494.Width = 0.75!
        Me.Line494.X1 = 4.75!
        Me.Line494.X2 = 5.5!
        Me.Line494.Y1 = 0.4993055!
        Me.Line494.Y2 = 0.4993055!
        '
        'Line495
        '
        Me.Line495.Height = 0!
        Me.Line495.Left = 7.1875!
        Me.Line495.LineWeight = 0!
        Me.Line495.Name = "Line495"
        Me.Line495.Tag = ""
        Me.Line495.Top = 0.5!
        Me.Line495.Width = 0.7076392!
        Me.Line495.X1 = 7.1875!
        Me.Line495.X2 = 7.895139!
        Me.Line495.Y1 = 0.5!
        Me.Line495.Y2 = 0.5!
        '
        'GivenDate
        '
        Me.GivenDate.Height = 0.1666667!
        Me.GivenDate.Left = 1.135!
        Me.GivenDate.Name = "GivenDate"
        Me.GivenDate.OutputFormat = resources.GetString("GivenDate.OutputFormat")
        Me.GivenDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.GivenDate.Tag = ""
        Me.GivenDate.Text = Nothing
        Me.GivenDate.Top = 0.333!
        Me.GivenDate.Width = 0.7819999!
        '
        'MailedDate
        '
        Me.MailedDate.Height = 0.1666667!
        Me.MailedDate.Left = 4.719!
        Me.MailedDate.Name = "MailedDate"
        Me.MailedDate.OutputFormat = resources.GetString("MailedDate.OutputFormat")
        Me.MailedDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.MailedDate.Tag = ""
        Me.MailedDate.Text = Nothing
        Me.MailedDate.Top = 0.322!
        Me.MailedDate.Width = 0.781!
        '
        'chckMail
        '
        Me.chckMail.Height = 0.1667!
        Me.chckMail.Left = 3.6667!
        Me.chckMail.Name = "chckMail"
        Me.chckMail.Style = "color: Black"
        Me.chckMail.Text = "CheckBox1"
        Me.chckMail.Top = 0.322!
        Me.chckMail.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "Given"
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 0.125!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 0.322!
        Me.CheckBox2.Width = 0.1806!
        '
        'Footer4
        '
        Me.Footer4.Height = 0!
        Me.Footer4.Name = "Footer4"
        '
        'Header5
        '
        Me.Header5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label279, Me.Text596, Me.AppealsFax, Me.AppealsEmail, Me.Text589, Me.Text317, Me.txtAgencyContact, Me.Label277, Me.Label447, Me.Label448, Me.Label449, Me.Label450, Me.Label452, Me.Label453, Me.Label389, Me.Label280, Me.Label281, Me.Label283, Me.Label285, Me.Label287, Me.Label288, Me.Label289, Me.Label297, Me.Box298, Me.Label300, Me.Label301, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label309, Me.Text315, Me.AppealsContactPhone, Me.Label321, Me.Label322, Me.Label323, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.Label328, Me.Text332, Me.Label334, Me.Label365, Me.Line310, Me.Line311, Me.Line312, Me.Label383, Me.Label384, Me.Label385, Me.Label386, Me.Label387, Me.Label388, Me.Label390, Me.Label434, Me.Text435, Me.Label454, Me.Label455, Me.Label456, Me.Label457, Me.Label458, Me.Box459, Me.Label460, Me.Label461, Me.Line462, Me.Label463, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Label471, Me.Label472, Me.Label473, Me.Label474, Me.Label475, Me.Label476, Me.Label477, Me.Label478, Me.Label479, Me.Label480, Me.Label530, Me.Label531, Me.Label532, Me.Label540, Me.HearingAgencyZip, Me.Label451, Me.HearingAgencyStreetAddress, Me.txtHearingCityStateZipCode, Me.txtAppealsContact, Me.txtHearingPhone, Me.TextBox14, Me.TextBox15, Me.TextBox26, Me.TextBox16})
        Me.Header5.Height = 9.895834!
        Me.Header5.KeepTogether = True
        Me.Header5.Name = "Header5"
        '
        'Label279
        '
        Me.Label279.Height = 0.6666667!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.1875!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = resources.GetString("Label279.Text")
        Me.Label279.Top = 0.2708333!
        Me.Label279.Width = 7.8125!
        '
        'Text596
        '
        Me.Text596.DataField = "AppealDate"
        Me.Text596.Height = 0.16!
        Me.Text596.Left = 2.169!
        Me.Text596.Name = "Text596"
        Me.Text596.OutputFormat = resources.GetString("Text596.OutputFormat")
        Me.Text596.Style = "color: Black; font-weight: bold; text-align: left; vertical-align: bottom"
        Me.Text596.Tag = ""
        Me.Text596.Text = "AppealDate"
        Me.Text596.Top = 0.59!
        Me.Text596.Width = 1.019!
        '
        'AppealsFax
        '
        Me.AppealsFax.DataField = "AppealsFax"
        Me.AppealsFax.Height = 0.1666667!
        Me.AppealsFax.Left = 4.4375!
        Me.AppealsFax.Name = "AppealsFax"
        Me.AppealsFax.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.AppealsFax.Tag = ""
        Me.AppealsFax.Text = "AppealsFax"
        Me.AppealsFax.Top = 4.962333!
        Me.AppealsFax.Width = 1.0!
        '
        'AppealsEmail
        '
        Me.AppealsEmail.CanGrow = False
        Me.AppealsEmail.DataField = "AppealsEmail"
        Me.AppealsEmail.Height = 0.1666667!
        Me.AppealsEmail.Left = 4.4375!
        Me.AppealsEmail.Name = "AppealsEmail"
        Me.AppealsEmail.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.AppealsEmail.Tag = ""
        Me.AppealsEmail.Text = "AppealsEmail"
        Me.AppealsEmail.Top = 4.608166!
        Me.AppealsEmail.Width = 3.458333!
        '
        'Text589
        '
        Me.Text589.CanGrow = False
        Me.Text589.DataField = "HearingAgencyCityState"
        Me.Text589.Height = 0.1666667!
        Me.Text589.Left = 4.4375!
        Me.Text589.Name = "Text589"
        Me.Text589.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text589.Tag = ""
        Me.Text589.Text = "HearingAgencyCityState"
        Me.Text589.Top = 4.254!
        Me.Text589.Width = 1.916667!
        '
        'Text317
        '
        Me.Text317.CanGrow = False
        Me.Text317.DataField = "HearingAgencyStreetAddress"
        Me.Text317.Height = 0.1666667!
        Me.Text317.Left = 0.25!
        Me.Text317.Name = "Text317"
        Me.Text317.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text317.Tag = ""
        Me.Text317.Text = "HearingAgencyStreetAddress"
        Me.Text317.Top = 4.254!
        Me.Text317.Width = 4.083333!
        '
        'txtAgencyContact
        '
        Me.txtAgencyContact.CanGrow = False
        Me.txtAgencyContact.DataField = "AppealsContact"
        Me.txtAgencyContact.Height = 0.1666667!
        Me.txtAgencyContact.Left = 0.25!
        Me.txtAgencyContact.Name = "txtAgencyContact"
        Me.txtAgencyContact.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyContact.Tag = ""
        Me.txtAgencyContact.Text = "AppealsContact"
        Me.txtAgencyContact.Top = 4.618583!
        Me.txtAgencyContact.Width = 4.083333!
        '
        'Label277
        '
        Me.Label277.Height = 0.2916667!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 0!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center; text-decor" &
    "ation: underline"
        Me.Label277.Tag = ""
        Me.Label277.Text = "INSTRUCTIONS FOR FILING AN APPEAL"
        Me.Label277.Top = 0!
        Me.Label277.Width = 8.0!
        '
        'Label447
        '
        Me.Label447.Height = 0.2083333!
        Me.Label447.HyperLink = Nothing
        Me.Label447.Left = 5.82!
        Me.Label447.Name = "Label447"
        Me.Label447.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left; text-deco" &
    "ration: underline"
        Me.Label447.Tag = ""
        Me.Label447.Text = "If you do not submit an appeal "
        Me.Label447.Top = 0.75025!
        Me.Label447.Width = 2.125!
        '
        'Label448
        '
        Me.Label448.Height = 0.2083333!
        Me.Label448.HyperLink = Nothing
        Me.Label448.Left = 5.695!
        Me.Label448.Name = "Label448"
        Me.Label448.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label448.Tag = ""
        Me.Label448.Text = "**"
        Me.Label448.Top = 0.719!
        Me.Label448.Width = 0.1666667!
        '
        'Label449
        '
        Me.Label449.Height = 0.1666667!
        Me.Label449.HyperLink = Nothing
        Me.Label449.Left = 3.365!
        Me.Label449.Name = "Label449"
        Me.Label449.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label449.Tag = ""
        Me.Label449.Text = "**"
        Me.Label449.Top = 1.104!
        Me.Label449.Width = 0.1666667!
        '
        'Label450
        '
        Me.Label450.Height = 0.26025!
        Me.Label450.HyperLink = Nothing
        Me.Label450.Left = 1.197917!
        Me.Label450.Name = "Label450"
        Me.Label450.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label450.Tag = ""
        Me.Label450.Text = "DEADLINE:"
        Me.Label450.Top = 0.59375!
        Me.Label450.Width = 0.7760832!
        '
        'Label452
        '
        Me.Label452.Height = 0.2083333!
        Me.Label452.HyperLink = Nothing
        Me.Label452.Left = 0.1875!
        Me.Label452.Name = "Label452"
        Me.Label452.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left; text-deco" &
    "ration: underline"
        Me.Label452.Tag = ""
        Me.Label452.Text = "the date listed on the reverse side of this NOA."
        Me.Label452.Top = 1.104167!
        Me.Label452.Width = 3.1775!
        '
        'Label453
        '
        Me.Label453.Height = 0.2083333!
        Me.Label453.HyperLink = Nothing
        Me.Label453.Left = 0.1875!
        Me.Label453.Name = "Label453"
        Me.Label453.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left; text-deco" &
    "ration: underline"
        Me.Label453.Tag = ""
        Me.Label453.Text = "request before the deadline listed above, you will lose your appeal rights and th" &
    "e action will become effective on "
        Me.Label453.Top = 0.9166667!
        Me.Label453.Width = 7.65625!
        '
        'Label389
        '
        Me.Label389.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Height = 0.3!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 0.1652778!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label389.Tag = ""
        Me.Label389.Text = "  "
        Me.Label389.Top = 2.868583!
        Me.Label389.Width = 3.770139!
        '
        'Label280
        '
        Me.Label280.Height = 0.2083333!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 0!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label280.Tag = ""
        Me.Label280.Text = "Step 1:"
        Me.Label280.Top = 1.364583!
        Me.Label280.Width = 0.553!
        '
        'Label281
        '
        Me.Label281.Height = 0.1875!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.5520833!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label281.Tag = ""
        Me.Label281.Text = "To request a local appeal hearing, please fill in the boxes:"
        Me.Label281.Top = 1.385417!
        Me.Label281.Width = 3.801917!
        '
        'Label283
        '
        Me.Label283.Height = 0.1666667!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.2395833!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label283.Tag = ""
        Me.Label283.Text = "Parent Name:"
        Me.Label283.Top = 1.5625!
        Me.Label283.Width = 1.375!
        '
        'Label285
        '
        Me.Label285.Height = 0.1666667!
        Me.Label285.HyperLink = Nothing
        Me.Label285.Left = 0.2395833!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label285.Tag = ""
        Me.Label285.Text = "Address"
        Me.Label285.Top = 1.864583!
        Me.Label285.Width = 0.5416667!
        '
        'Label287
        '
        Me.Label287.Height = 0.1666667!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 6.229167!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label287.Tag = ""
        Me.Label287.Text = "Phone Number:"
        Me.Label287.Top = 1.5625!
        Me.Label287.Width = 1.333333!
        '
        'Label288
        '
        Me.Label288.Height = 0.1666667!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 3.364583!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label288.Tag = ""
        Me.Label288.Text = "City/State"
        Me.Label288.Top = 1.864583!
    End Sub

End Class
