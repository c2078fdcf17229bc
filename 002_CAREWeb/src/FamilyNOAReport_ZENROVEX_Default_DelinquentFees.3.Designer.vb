Partial Public Class FamilyNOAReport_ZENROVEX_Default_DelinquentFees
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_Default_DelinquentFees))
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.531!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "_______________________________________________________________________________________"
        Me.Label1.Top = 1.677!
        Me.Label1.Width = 7.416667!
        Me.Label230.Height = 0.2291667!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 0.04166668!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label230.Tag = ""
        Me.Label230.Text = "4. REASON FOR ACTION:"
        Me.Label230.Top = 0.04166668!
        Me.Label230.Width = 2.166667!
        Me.Label339.Height = 0.2083333!
        Me.Label339.HyperLink = Nothing
        Me.Label339.Left = 0.531!
        Me.Label339.Name = "Label339"
        Me.Label339.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label339.Tag = ""
        Me.Label339.Text = "Period of deliquency ______________________________________________________________________. "
        Me.Label339.Top = 1.19!
        Me.Label339.Width = 7.469!
        Me.Label341.Height = 0.25!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 0.5420001!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label341.Tag = ""
        Me.Label341.Text = "This is your ____________ deliquency notice."
        Me.Label341.Top = 0.271!
        Me.Label341.Width = 3.572917!
        Me.Label345.Height = 0.2083333!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 0.5527779!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label345.Tag = ""
        Me.Label345.Text = "Total amount of unpaid fees  _______________ ."
        Me.Label345.Top = 0.5520833!
        Me.Label345.Width = 3.395833!
        Me.Label347.Height = 0.2535!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 0.604!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label347.Tag = ""
        Me.Label347.Text = "Monthly family fee: _____________________ . "
        Me.Label347.Top = 0.8290001!
        Me.Label347.Width = 5.864583!
        Me.Label443.Height = 0.2500001!
        Me.Label443.HyperLink = Nothing
        Me.Label443.Left = 0.531!
        Me.Label443.Name = "Label443"
        Me.Label443.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label443.Tag = ""
        Me.Label443.Text = "Agency has adopted the following policy addressing non-payment of fees:  "
        Me.Label443.Top = 1.43!
        Me.Label443.Width = 7.416667!
        Me.Label549.Height = 0.5!
        Me.Label549.HyperLink = Nothing
        Me.Label549.Left = 0.187!
        Me.Label549.Name = "Label549"
        Me.Label549.Style = "color: Black; font-size: 30pt; font-weight: bold; text-align: center"
        Me.Label549.Tag = ""
        Me.Label549.Text = "."
        Me.Label549.Top = 0.021!
        Me.Label549.Width = 0.34375!
        Me.Label590.Height = 0.2291667!
        Me.Label590.HyperLink = Nothing
        Me.Label590.Left = 0.04166668!
        Me.Label590.Name = "Label590"
        Me.Label590.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label590.Tag = ""
        Me.Label590.Text = "5. "
        Me.Label590.Top = 1.875!
        Me.Label590.Width = 0.25!
        Me.Label591.Height = 0.5104167!
        Me.Label591.HyperLink = Nothing
        Me.Label591.Left = 0.3333333!
        Me.Label591.Name = "Label591"
        Me.Label591.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label591.Tag = ""
        Me.Label591.Text = resources.GetString("Label591.Text")
        Me.Label591.Top = 1.875!
        Me.Label591.Width = 7.510417!
        Me.Label592.Height = 0.5!
        Me.Label592.HyperLink = Nothing
        Me.Label592.Left = 0.187!
        Me.Label592.Name = "Label592"
        Me.Label592.Style = "color: Black; font-size: 30pt; font-weight: bold; text-align: center"
        Me.Label592.Tag = ""
        Me.Label592.Text = "."
        Me.Label592.Top = 0.271!
        Me.Label592.Width = 0.34375!
        Me.Label593.Height = 0.5!
        Me.Label593.HyperLink = Nothing
        Me.Label593.Left = 0.187!
        Me.Label593.Name = "Label593"
        Me.Label593.Style = "color: Black; font-size: 30pt; font-weight: bold; text-align: center"
        Me.Label593.Tag = ""
        Me.Label593.Text = "."
        Me.Label593.Top = 0.583!
        Me.Label593.Width = 0.34375!
        Me.Label594.Height = 0.5!
        Me.Label594.HyperLink = Nothing
        Me.Label594.Left = 0.187!
        Me.Label594.Name = "Label594"
        Me.Label594.Style = "color: Black; font-size: 30pt; font-weight: bold; text-align: center"
        Me.Label594.Tag = ""
        Me.Label594.Text = "."
        Me.Label594.Top = 0.9180002!
        Me.Label594.Width = 0.34375!
        Me.Label595.Height = 0.4666669!
        Me.Label595.HyperLink = Nothing
        Me.Label595.Left = 0.198!
        Me.Label595.Name = "Label595"
        Me.Label595.Style = "color: Black; font-size: 30pt; font-weight: bold; text-align: center"
        Me.Label595.Tag = ""
        Me.Label595.Text = "."
        Me.Label595.Top = 1.151!
        Me.Label595.Width = 0.34375!
        Me.txtPScDay.DataField = "FamilyFeeRate"
        Me.txtPScDay.Height = 0.167!
        Me.txtPScDay.Left = 1.974!
        Me.txtPScDay.Name = "txtPScDay"
        Me.txtPScDay.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtPScDay.Tag = ""
        Me.txtPScDay.Text = "FamilyFeeRate"
        Me.txtPScDay.Top = 0.853!
        Me.txtPScDay.Width = 1.651!
        Me.DelinqFeesPolicy.CanGrow = False
        Me.DelinqFeesPolicy.DataField = "DelinqFeesPolicy"
        Me.DelinqFeesPolicy.Height = 0.1975001!
        Me.DelinqFeesPolicy.Left = 0.562!
        Me.DelinqFeesPolicy.Name = "DelinqFeesPolicy"
        Me.DelinqFeesPolicy.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; vertical-align: top; white-space: nowrap; ddo-char-set: 1; ddo-wra" &
    "p-mode: nowrap"
        Me.DelinqFeesPolicy.Tag = ""
        Me.DelinqFeesPolicy.Text = "DelinqFeesPolicy"
        Me.DelinqFeesPolicy.Top = 1.647!
        Me.DelinqFeesPolicy.Width = 7.375!
        Me.txtNotice.DataField = "DelinquencyNotice"
        Me.txtNotice.Height = 0.1666667!
        Me.txtNotice.Left = 1.375!
        Me.txtNotice.Name = "txtNotice"
        Me.txtNotice.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtNotice.Tag = ""
        Me.txtNotice.Text = "DelinquencyNotice"
        Me.txtNotice.Top = 0.302!
        Me.txtNotice.Width = 0.96875!
        Me.txtUnpaidFees.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtUnpaidFees.DataField = "TotalAmountUnpaid"
        Me.txtUnpaidFees.Height = 0.1666667!
        Me.txtUnpaidFees.Left = 2.635!
        Me.txtUnpaidFees.Name = "txtUnpaidFees"
        Me.txtUnpaidFees.OutputFormat = resources.GetString("txtUnpaidFees.OutputFormat")
        Me.txtUnpaidFees.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtUnpaidFees.Tag = ""
        Me.txtUnpaidFees.Text = "TotalAmountUnpaid"
        Me.txtUnpaidFees.Top = 0.574!
        Me.txtUnpaidFees.Width = 0.96875!
        Me.txtDelinquencyPeriod.CanGrow = False
        Me.txtDelinquencyPeriod.DataField = "DelinquencyPeriod"
        Me.txtDelinquencyPeriod.Height = 0.146!
        Me.txtDelinquencyPeriod.Left = 1.974!
        Me.txtDelinquencyPeriod.Name = "txtDelinquencyPeriod"
        Me.txtDelinquencyPeriod.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtDelinquencyPeriod.Tag = ""
        Me.txtDelinquencyPeriod.Text = "DelinquencyPeriod"
        Me.txtDelinquencyPeriod.Top = 1.19!
        Me.txtDelinquencyPeriod.Width = 5.770833!
        Me.txtFamilyID_FeeHeader.DataField = "FamilyID"
        Me.txtFamilyID_FeeHeader.Height = 0.1666667!
        Me.txtFamilyID_FeeHeader.Left = 4.333333!
        Me.txtFamilyID_FeeHeader.Name = "txtFamilyID_FeeHeader"
        Me.txtFamilyID_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtFamilyID_FeeHeader.Tag = ""
        Me.txtFamilyID_FeeHeader.Text = "FamilyID"
        Me.txtFamilyID_FeeHeader.Top = 0.04166668!
        Me.txtFamilyID_FeeHeader.Visible = False
        Me.txtFamilyID_FeeHeader.Width = 0.375!
        Me.txtEffectiveDate_FeeHeader.DataField = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Height = 0.1666667!
        Me.txtEffectiveDate_FeeHeader.Left = 4.791667!
        Me.txtEffectiveDate_FeeHeader.Name = "txtEffectiveDate_FeeHeader"
        Me.txtEffectiveDate_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtEffectiveDate_FeeHeader.Tag = ""
        Me.txtEffectiveDate_FeeHeader.Text = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Top = 0.04166668!
        Me.txtEffectiveDate_FeeHeader.Visible = False
        Me.txtEffectiveDate_FeeHeader.Width = 0.375!
        Me.TextBox1.Height = 0.1280001!
        Me.TextBox1.Left = 2.042!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.TextBox1.Text = "(part-time or full-time)"
        Me.TextBox1.Top = 1.04!
        Me.TextBox1.Width = 1.0!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label227, Me.NOAText})
        Me.GroupHeader3.Height = 0.5486112!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'Label227
        '
        Me.Label227.Height = 0.1979167!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 0.04166668!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label227.Tag = ""
        Me.Label227.Text = "6. ADDITIONAL INFORMATION:"
        Me.Label227.Top = 0.04166668!
        Me.Label227.Width = 5.416667!
        '
        'NOAText
        '
        Me.NOAText.CanGrow = False
        Me.NOAText.DataField = "NOAText"
        Me.NOAText.Height = 0.2902778!
        Me.NOAText.Left = 0.04166668!
        Me.NOAText.Name = "NOAText"
        Me.NOAText.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.NOAText.Tag = ""
        Me.NOAText.Text = "NOAText"
        Me.NOAText.Top = 0.25!
        Me.NOAText.Width = 7.958333!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label264, Me.Line267, Me.Line268, Me.Line269, Me.Label432, Me.txtFamilyID, Me.Label425, Me.Label372, Me.txtTrackingNumber, Me.Label183, Me.Label198, Me.Label182, Me.Label186, Me.Label489, Me.Label490, Me.Label491, Me.Label492, Me.Line493, Me.Line494, Me.Line495, Me.CheckBox2, Me.chckMail, Me.GivenDate, Me.MailedDate})
        Me.GroupHeader4.Height = 0.90625!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'Label264
        '
        Me.Label264.Height = 0.2083333!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.04166668!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "7. ISSUANCE:"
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
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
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
        Me.txtTrackingNumber.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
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
        Me.Label183.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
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
        Me.Label198.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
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
        Me.Label182.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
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
        Me.Label186.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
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
        Me.Label489.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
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
        Me.Label490.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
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
        Me.Label491.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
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
        Me.Label492.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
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
        'CheckBox2
        '
        Me.CheckBox2.DataField = "Given"
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 0.05900002!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 0.333!
        Me.CheckBox2.Width = 0.1806!
        '
        'chckMail
        '
        Me.chckMail.Height = 0.1667!
        Me.chckMail.Left = 3.625!
        Me.chckMail.Name = "chckMail"
        Me.chckMail.Style = "color: Black"
        Me.chckMail.Text = "CheckBox1"
        Me.chckMail.Top = 0.344!
        Me.chckMail.Width = 0.1806!
        '
        'GivenDate
        '
        Me.GivenDate.Height = 0.1666667!
        Me.GivenDate.Left = 1.156!
        Me.GivenDate.Name = "GivenDate"
        Me.GivenDate.OutputFormat = resources.GetString("GivenDate.OutputFormat")
        Me.GivenDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.GivenDate.Tag = ""
        Me.GivenDate.Text = Nothing
        Me.GivenDate.Top = 0.313!
        Me.GivenDate.Width = 0.7819999!
        '
        'MailedDate
        '
        Me.MailedDate.Height = 0.1666667!
        Me.MailedDate.Left = 4.75!
        Me.MailedDate.Name = "MailedDate"
        Me.MailedDate.OutputFormat = resources.GetString("MailedDate.OutputFormat")
        Me.MailedDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.MailedDate.Tag = ""
        Me.MailedDate.Text = Nothing
        Me.MailedDate.Top = 0.312!
        Me.MailedDate.Width = 0.781!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0.0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label474, Me.Label277, Me.Label279, Me.Label447, Me.Label448, Me.Label449, Me.Label450, Me.Label451, Me.Label452, Me.Label453, Me.Label389, Me.Label280, Me.Label281, Me.Label283, Me.Label285, Me.Label287, Me.Label288, Me.Label289, Me.Label297, Me.Box298, Me.Label300, Me.Label301, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label309, Me.Text315, Me.Text317, Me.AppealsContactPhone, Me.Label321, Me.Label322, Me.Label323, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.Label328, Me.Text332, Me.Label334, Me.Label365, Me.Line310, Me.Line311, Me.Line312, Me.Label383, Me.Label384, Me.Label385, Me.Label386, Me.Label387, Me.Label388, Me.Label390, Me.txtAgencyContact, Me.Label434, Me.Text435, Me.Label454, Me.Label455, Me.Label456, Me.Label457, Me.Label458, Me.Box459, Me.Label460, Me.Label461, Me.Line462, Me.Label463, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Label471, Me.Label472, Me.Label473, Me.Label475, Me.Label476, Me.Label477, Me.Label478, Me.Label480, Me.Label530, Me.Label531, Me.Label532, Me.Label540, Me.Text616, Me.HearingAgencyZip, Me.AppealsFax, Me.AppealsEmail, Me.AppealDate, Me.TextBox2, Me.HearingAgencyStreetAddress, Me.txtHearingCityStateZipCode, Me.txtAppealsContact, Me.txtHearingPhone, Me.TextBox14, Me.TextBox15, Me.TextBox26, Me.TextBox16})
        Me.GroupHeader5.Height = 10.007!
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'Label474
        '
        Me.Label474.Height = 0.1875!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 0.135!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label474.Tag = ""
        Me.Label474.Text = "you believe the NOA was incorrect."
        Me.Label474.Top = 6.710166!
        Me.Label474.Width = 2.354!
        '
        'Label277
        '
        Me.Label277.Height = 0.2916667!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 0.0!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center; text-decorat" &
    "ion: underline"
        Me.Label277.Tag = ""
        Me.Label277.Text = "INSTRUCTIONS FOR FILING AN APPEAL"
        Me.Label277.Top = 0.0!
        Me.Label277.Width = 8.0!
        '
        'Label279
        '
        Me.Label279.Height = 0.6666667!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.1875!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label279.Tag = ""
        Me.Label279.Text = resources.GetString("Label279.Text")
        Me.Label279.Top = 0.2708333!
        Me.Label279.Width = 7.8125!
        '
        'Label447
        '
        Me.Label447.Height = 0.2083333!
        Me.Label447.HyperLink = Nothing
        Me.Label447.Left = 5.83!
        Me.Label447.Name = "Label447"
        Me.Label447.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label447.Tag = ""
        Me.Label447.Text = "If you do not submit an appeal "
        Me.Label447.Top = 0.771!
        Me.Label447.Width = 2.125!
        '
        'Label448
        '
        Me.Label448.Height = 0.2083333!
        Me.Label448.HyperLink = Nothing
        Me.Label448.Left = 5.705!
        Me.Label448.Name = "Label448"
        Me.Label448.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label448.Tag = ""
        Me.Label448.Text = "**"
        Me.Label448.Top = 0.73975!
        Me.Label448.Width = 0.1666667!
        '
        'Label449
        '
        Me.Label449.Height = 0.1666667!
        Me.Label449.HyperLink = Nothing
        Me.Label449.Left = 3.28125!
        Me.Label449.Name = "Label449"
        Me.Label449.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label449.Tag = ""
        Me.Label449.Text = "**"
        Me.Label449.Top = 1.125!
        Me.Label449.Width = 0.1666667!
        '
        'Label450
        '
        Me.Label450.Height = 0.2083333!
        Me.Label450.HyperLink = Nothing
        Me.Label450.Left = 1.21875!
        Me.Label450.Name = "Label450"
        Me.Label450.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label450.Tag = ""
        Me.Label450.Text = "DEADLINE"
        Me.Label450.Top = 0.59375!
        Me.Label450.Width = 0.8229167!
        '
        'Label451
        '
        Me.Label451.Height = 0.1979167!
        Me.Label451.HyperLink = Nothing
        Me.Label451.Left = 1.916667!
        Me.Label451.Name = "Label451"
        Me.Label451.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label451.Tag = ""
        Me.Label451.Text = ": ____________ ."
        Me.Label451.Top = 0.59375!
        Me.Label451.Width = 1.229333!
        '
        'Label452
        '
        Me.Label452.Height = 0.2083333!
        Me.Label452.HyperLink = Nothing
        Me.Label452.Left = 0.1875!
        Me.Label452.Name = "Label452"
        Me.Label452.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label452.Tag = ""
        Me.Label452.Text = "the date listed on the reverse side of this NOA."
        Me.Label452.Top = 1.125!
        Me.Label452.Width = 3.3115!
        '
        'Label453
        '
        Me.Label453.Height = 0.2083333!
        Me.Label453.HyperLink = Nothing
        Me.Label453.Left = 0.1875!
        Me.Label453.Name = "Label453"
        Me.Label453.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label453.Tag = ""
        Me.Label453.Text = "request before the deadline listed above, you will lose your appeal rights and the" &
    " action will become effective on "
        Me.Label453.Top = 0.9375!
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
        Me.Label389.Top = 2.876583!
        Me.Label389.Width = 3.770139!
        '
        'Label280
        '
        Me.Label280.Height = 0.2083333!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 0.0!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label280.Tag = ""
        Me.Label280.Text = "Step 1:"
        Me.Label280.Top = 1.364583!
        Me.Label280.Width = 0.728!
        '
        'Label281
        '
        Me.Label281.Height = 0.1875!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.7920001!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label281.Tag = ""
        Me.Label281.Text = "To request a local appeal hearing, please fill in the boxes:"
        Me.Label281.Top = 1.375!
        Me.Label281.Width = 4.0!
        '
        'Label283
        '
        Me.Label283.Height = 0.1666667!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.2395833!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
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
        Me.Label285.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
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
        Me.Label287.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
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
        Me.Label288.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label288.Tag = ""
        Me.Label288.Text = "City/State"
        Me.Label288.Top = 1.864583!
        Me.Label288.Width = 0.5833333!
        '
        'Label289
        '
        Me.Label289.Height = 0.1666667!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 6.229167!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Zip Code"
        Me.Label289.Top = 1.864583!
        Me.Label289.Width = 0.5833333!
        '
        'Label297
        '
        Me.Label297.Height = 0.2916667!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 0.2395833!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label297.Tag = ""
        Me.Label297.Text = "       Check box if you have an authorized representative (another person who wi" &
    "ll attend the hearing on your behalf)."
        Me.Label297.Top = 2.887!
        Me.Label297.Width = 3.416667!
        '
        'Box298
        '
        Me.Box298.BackColor = System.Drawing.Color.White
        Me.Box298.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Height = 0.1402778!
        Me.Box298.Left = 0.25!
        Me.Box298.Name = "Box298"
        Me.Box298.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box298.Tag = ""
        Me.Box298.Top = 2.907833!
        Me.Box298.Width = 0.1402778!
        '
        'Label300
        '
        Me.Label300.Height = 0.1879172!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.0!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Step 2:"
        Me.Label300.Top = 3.522416!
        Me.Label300.Width = 0.5!
        '
        'Label301
        '
        Me.Label301.Height = 0.1879999!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.531!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label301.Tag = ""
        Me.Label301.Text = "Make a copy of this page and fax, mail or hand deliver to the agency as follows:"
        Me.Label301.Top = 3.522333!
        Me.Label301.Width = 7.041667!
        '
        'Label305
        '
        Me.Label305.Height = 0.2083333!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.25!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label305.Tag = ""
        Me.Label305.Text = "Agency Name"
        Me.Label305.Top = 4.0745!
        Me.Label305.Width = 2.0!
        '
        'Label306
        '
        Me.Label306.Height = 0.2083333!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.25!
    End Sub
End Class
