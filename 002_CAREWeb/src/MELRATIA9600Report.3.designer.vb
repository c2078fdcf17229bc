Partial Public Class MELRATIA9600Report
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.Label143.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Height = 0.46!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 0.0!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label143.Tag = ""
        Me.Label143.Text = "Eligibility Status:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label143.Top = 0.25!
        Me.Label143.Width = 2.734!
        '
        'PrimaryParentEmploymentSchoolHeader
        '
        Me.PrimaryParentEmploymentSchoolHeader.BackColor = System.Drawing.Color.White
        Me.PrimaryParentEmploymentSchoolHeader.CanShrink = True
        Me.PrimaryParentEmploymentSchoolHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subEmploymentSchool1, Me.Label15, Me.Label0, Me.Label3, Me.Label11, Me.Label14})
        Me.PrimaryParentEmploymentSchoolHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.PrimaryParentEmploymentSchoolHeader.Height = 0.5006945!
        Me.PrimaryParentEmploymentSchoolHeader.KeepTogether = True
        Me.PrimaryParentEmploymentSchoolHeader.Name = "PrimaryParentEmploymentSchoolHeader"
        '
        'subEmploymentSchool1
        '
        Me.subEmploymentSchool1.CloseBorder = False
        Me.subEmploymentSchool1.Height = 0.2506945!
        Me.subEmploymentSchool1.Left = 0.0!
        Me.subEmploymentSchool1.Name = "subEmploymentSchool1"
        Me.subEmploymentSchool1.Report = Nothing
        Me.subEmploymentSchool1.ReportName = "rptCD9600_EmploymentSchool1"
        Me.subEmploymentSchool1.Top = 0.25!
        Me.subEmploymentSchool1.Width = 8.0!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.25!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 7.166667!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Zip"
        Me.Label15.Top = 0.0!
        Me.Label15.Width = 0.8333333!
        '
        'Label0
        '
        Me.Label0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Height = 0.25!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "background-color: LightGrey; color: Black; font-size: 6pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Parent/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Caretaker"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 0.5!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.25!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Employer/School"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 3.333333!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.25!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.833333!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Street Address"
        Me.Label11.Top = 0.0!
        Me.Label11.Width = 2.5!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.25!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 6.333333!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label14.Tag = ""
        Me.Label14.Text = "City"
        Me.Label14.Top = 0.0!
        Me.Label14.Width = 0.8333333!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.BackColor = System.Drawing.Color.White
        Me.GroupFooter3.CanGrow = False
        Me.GroupFooter3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label25, Me.Label57, Me.Label22, Me.Label19, Me.Label138, Me.Label139, Me.Label23, Me.Label44, Me.txtFamilyFeeType, Me.txtRateTypeCode, Me.Label10, Me.Label24, Me.txtFTFeeDaily, Me.Label27, Me.txtFTFeeHourly, Me.Label29, Me.txtPTFeeDaily, Me.Label34, Me.txtPTFeeHourly, Me.TextBox2, Me.Label35, Me.Label36, Me.txtFTFeeMonthly, Me.Label37, Me.lblFTCheckMonthly, Me.Label38, Me.Label40, Me.Label41, Me.Label43, Me.txtPTFeeMonthly, Me.chckFTFee, Me.chckPTFee, Me.TextBox5, Me.Label56, Me.txtFTFamilyFeeProjection, Me.txtPTFamilyFeeProjection})
        Me.GroupFooter3.Height = 1.351667!
        Me.GroupFooter3.KeepTogether = True
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'Label25
        '
        Me.Label25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.375!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.583333!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label25.Tag = "Display=Daily"
        Me.Label25.Text = ""
        Me.Label25.Top = 0.5833333!
        Me.Label25.Width = 2.75!
        '
        'Label57
        '
        Me.Label57.Height = 0.167!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.06200001!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; vertical-" &
    "align: middle; ddo-char-set: 0"
        Me.Label57.Tag = "Display=Monthly"
        Me.Label57.Text = "Under 130 hours per month"
        Me.Label57.Top = 1.167!
        Me.Label57.Width = 1.625!
        '
        'Label22
        '
        Me.Label22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 0.3333333!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 2.583333!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label22.Tag = "Display=Daily"
        Me.Label22.Text = "Full Time"
        Me.Label22.Top = 0.25!
        Me.Label22.Width = 2.75!
        '
        'Label19
        '
        Me.Label19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Height = 0.3333333!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label19.Tag = "Display=Daily"
        Me.Label19.Text = "Type of fee"
        Me.Label19.Top = 0.25!
        Me.Label19.Width = 2.583333!
        '
        'Label138
        '
        Me.Label138.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Height = 0.25!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 0.0!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "background-color: Silver; color: Black; font-size: 11pt; font-weight: bold; text-" &
    "align: left; ddo-char-set: 1"
        Me.Label138.Tag = ""
        Me.Label138.Text = "Section VI. Family Fee "
        Me.Label138.Top = 0.0!
        Me.Label138.Width = 8.0!
        '
        'Label139
        '
        Me.Label139.Height = 0.2083333!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 2.167!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label139.Tag = ""
        Me.Label139.Text = "(Refer to the current ZENROVEX Family Fee Schedule)."
        Me.Label139.Top = 0.041!
        Me.Label139.Width = 5.0!
        '
        'Label23
        '
        Me.Label23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.3333333!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 5.333333!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label23.Tag = "Display=Daily"
        Me.Label23.Text = "Part Time"
        Me.Label23.Top = 0.25!
        Me.Label23.Width = 2.666667!
        '
        'Label44
        '
        Me.Label44.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Height = 0.25!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 1.708!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label44.Tag = "Display=Monthly"
        Me.Label44.Text = "Flat Monthly Fee Rate (See the instructions for Section VI.)"
        Me.Label44.Top = 0.251!
        Me.Label44.Width = 6.289001!
        '
        'txtFamilyFeeType
        '
        Me.txtFamilyFeeType.DataField = "FamilyFeeType"
        Me.txtFamilyFeeType.DistinctField = ""
        Me.txtFamilyFeeType.Height = 0.1666667!
        Me.txtFamilyFeeType.Left = 7.25!
        Me.txtFamilyFeeType.Name = "txtFamilyFeeType"
        Me.txtFamilyFeeType.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: bold; text" &
    "-align: center"
        Me.txtFamilyFeeType.SummaryGroup = ""
        Me.txtFamilyFeeType.Tag = ""
        Me.txtFamilyFeeType.Text = "FamilyFeeType"
        Me.txtFamilyFeeType.Top = 0.2086668!
        Me.txtFamilyFeeType.Visible = False
        Me.txtFamilyFeeType.Width = 0.625!
        '
        'txtRateTypeCode
        '
        Me.txtRateTypeCode.DataField = "RateTypeCode"
        Me.txtRateTypeCode.Height = 0.1666667!
        Me.txtRateTypeCode.Left = 7.281!
        Me.txtRateTypeCode.Name = "txtRateTypeCode"
        Me.txtRateTypeCode.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: bold; text" &
    "-align: center"
        Me.txtRateTypeCode.Tag = ""
        Me.txtRateTypeCode.Text = "RateTypeCode"
        Me.txtRateTypeCode.Top = 0.042!
        Me.txtRateTypeCode.Visible = False
        Me.txtRateTypeCode.Width = 0.625!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.4166667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 3.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label10.Tag = "Display=Monthly"
        Me.Label10.Text = "Specifics:"
        Me.Label10.Top = 0.5!
        Me.Label10.Width = 4.999667!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.375!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.0!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label24.Tag = "Display=Daily"
        Me.Label24.Text = "B. Hourly fee (if any)"
        Me.Label24.Top = 0.9583333!
        Me.Label24.Width = 2.583333!
        '
        'txtFTFeeDaily
        '
        Me.txtFTFeeDaily.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFTFeeDaily.DataField = "FTFee"
        Me.txtFTFeeDaily.Height = 0.1666667!
        Me.txtFTFeeDaily.Left = 3.075!
        Me.txtFTFeeDaily.Name = "txtFTFeeDaily"
        Me.txtFTFeeDaily.OutputFormat = "$#,##0.00"
        Me.txtFTFeeDaily.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtFTFeeDaily.Tag = "Display=Daily"
        Me.txtFTFeeDaily.Text = "FTFee"
        Me.txtFTFeeDaily.Top = 0.75!
        Me.txtFTFeeDaily.Width = 2.175!
        '
        'Label27
        '
        Me.Label27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Height = 0.375!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 2.583333!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label27.Tag = "Display=Daily"
        Me.Label27.Text = ""
        Me.Label27.Top = 0.9583333!
        Me.Label27.Width = 2.75!
        '
        'txtFTFeeHourly
        '
        Me.txtFTFeeHourly.Height = 0.1666667!
        Me.txtFTFeeHourly.Left = 2.666667!
        Me.txtFTFeeHourly.Name = "txtFTFeeHourly"
        Me.txtFTFeeHourly.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtFTFeeHourly.Tag = "Display=Daily"
        Me.txtFTFeeHourly.Text = Nothing
        Me.txtFTFeeHourly.Top = 1.125!
        Me.txtFTFeeHourly.Width = 2.583333!
        '
        'Label29
        '
        Me.Label29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Height = 0.375!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 5.33!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label29.Tag = "Display=Daily"
        Me.Label29.Text = ""
        Me.Label29.Top = 0.585!
        Me.Label29.Width = 2.666667!
        '
        'txtPTFeeDaily
        '
        Me.txtPTFeeDaily.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPTFeeDaily.DataField = "PTFee"
        Me.txtPTFeeDaily.Height = 0.1666667!
        Me.txtPTFeeDaily.Left = 5.416667!
        Me.txtPTFeeDaily.Name = "txtPTFeeDaily"
        Me.txtPTFeeDaily.OutputFormat = "$#,##0.00"
        Me.txtPTFeeDaily.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtPTFeeDaily.Tag = "Display=Daily"
        Me.txtPTFeeDaily.Text = "PTFee"
        Me.txtPTFeeDaily.Top = 0.75!
        Me.txtPTFeeDaily.Width = 2.541667!
        '
        'Label34
        '
        Me.Label34.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Height = 0.375!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 5.333333!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label34.Tag = "Display=Daily"
        Me.Label34.Text = ""
        Me.Label34.Top = 0.9583333!
        Me.Label34.Width = 2.666667!
        '
        'txtPTFeeHourly
        '
        Me.txtPTFeeHourly.Height = 0.1666667!
        Me.txtPTFeeHourly.Left = 5.416667!
        Me.txtPTFeeHourly.Name = "txtPTFeeHourly"
        Me.txtPTFeeHourly.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtPTFeeHourly.Tag = "Display=Daily"
        Me.txtPTFeeHourly.Text = Nothing
        Me.txtPTFeeHourly.Top = 1.125!
        Me.txtPTFeeHourly.Width = 2.541667!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Height = 0.375!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.TextBox2.Tag = "Display=Daily"
        Me.TextBox2.Text = "A. Daily fee (if any)"
        Me.TextBox2.Top = 0.5831666!
        Me.TextBox2.Width = 2.583!
        '
        'Label35
        '
        Me.Label35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Height = 0.4166667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 1.708!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label35.Tag = "Display=Monthly"
        Me.Label35.Text = "Flat Monthly Rate:"
        Me.Label35.Top = 0.502!
        Me.Label35.Width = 1.291667!
        '
        'Label36
        '
        Me.Label36.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Height = 0.251!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.0!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label36.Tag = "Display=Monthly"
        Me.Label36.Text = "Type of Fee"
        Me.Label36.Top = 0.25!
        Me.Label36.Width = 1.708!
        '
        'txtFTFeeMonthly
        '
        Me.txtFTFeeMonthly.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTFeeMonthly.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTFeeMonthly.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTFeeMonthly.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTFeeMonthly.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFTFeeMonthly.DataField = "FTFee"
        Me.txtFTFeeMonthly.DistinctField = ""
        Me.txtFTFeeMonthly.Height = 0.1666667!
        Me.txtFTFeeMonthly.Left = 1.745!
        Me.txtFTFeeMonthly.Name = "txtFTFeeMonthly"
        Me.txtFTFeeMonthly.OutputFormat = "$#,##0.00"
        Me.txtFTFeeMonthly.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtFTFeeMonthly.SummaryGroup = ""
        Me.txtFTFeeMonthly.Tag = "Display=Monthly"
        Me.txtFTFeeMonthly.Text = "FTFee"
        Me.txtFTFeeMonthly.Top = 0.6689999!
        Me.txtFTFeeMonthly.Width = 1.205556!
        '
        'Label37
        '
        Me.Label37.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Height = 0.4166667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 1.708!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label37.Tag = "Display=Monthly"
        Me.Label37.Text = "Flat Monthly Rate:"
        Me.Label37.Top = 0.9179999!
        Me.Label37.Width = 1.291667!
        '
        'lblFTCheckMonthly
        '
        Me.lblFTCheckMonthly.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFTCheckMonthly.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFTCheckMonthly.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFTCheckMonthly.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFTCheckMonthly.Height = 0.4166667!
        Me.lblFTCheckMonthly.HyperLink = Nothing
        Me.lblFTCheckMonthly.Left = 0.0!
        Me.lblFTCheckMonthly.Name = "lblFTCheckMonthly"
        Me.lblFTCheckMonthly.Style = "color: Black; font-weight: bold; text-align: left; vertical-align: middle"
        Me.lblFTCheckMonthly.Tag = "Display=Monthly"
        Me.lblFTCheckMonthly.Text = ""
        Me.lblFTCheckMonthly.Top = 0.501!
        Me.lblFTCheckMonthly.Width = 1.708!
        '
        'Label38
        '
        Me.Label38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Height = 0.4180002!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.0!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-weight: bold; text-align: left; vertical-align: middle"
        Me.Label38.Tag = "Display=Monthly"
        Me.Label38.Text = ""
        Me.Label38.Top = 0.9169999!
        Me.Label38.Width = 1.708!
        '
        'Label40
        '
        Me.Label40.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Height = 0.4166667!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 3.0!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label40.Tag = "Display=Monthly"
        Me.Label40.Text = "Specifics:"
        Me.Label40.Top = 0.9180001!
        Me.Label40.Width = 4.996667!
        '
        'Label41
        '
        Me.Label41.Height = 0.167!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.441!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-weight: normal; text-align: left; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label41.Tag = "Display=Monthly"
        Me.Label41.Text = "Full Time"
        Me.Label41.Top = 0.564!
        Me.Label41.Width = 0.71875!
        '
        'Label43
        '
        Me.Label43.Height = 0.1669999!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.448!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-weight: normal; text-align: left; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label43.Tag = "Display=Monthly"
        Me.Label43.Text = "Part Time"
        Me.Label43.Top = 0.9800001!
        Me.Label43.Width = 0.7188056!
        '
        'txtPTFeeMonthly
        '
        Me.txtPTFeeMonthly.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTFeeMonthly.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTFeeMonthly.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTFeeMonthly.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTFeeMonthly.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPTFeeMonthly.DataField = "PTFee"
        Me.txtPTFeeMonthly.DistinctField = ""
        Me.txtPTFeeMonthly.Height = 0.1666667!
        Me.txtPTFeeMonthly.Left = 1.742!
        Me.txtPTFeeMonthly.Name = "txtPTFeeMonthly"
        Me.txtPTFeeMonthly.OutputFormat = "$#,##0.00"
        Me.txtPTFeeMonthly.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtPTFeeMonthly.SummaryGroup = ""
        Me.txtPTFeeMonthly.Tag = "Display=Monthly"
        Me.txtPTFeeMonthly.Text = "PTFee"
        Me.txtPTFeeMonthly.Top = 1.106!
        Me.txtPTFeeMonthly.Width = 1.208333!
        '
        'chckFTFee
        '
        Me.chckFTFee.Checked = True
        Me.chckFTFee.DataField = ""
        Me.chckFTFee.Height = 0.1667!
        Me.chckFTFee.Left = 0.2599444!
        Me.chckFTFee.Name = "chckFTFee"
        Me.chckFTFee.Style = "color: Black"
        Me.chckFTFee.Tag = "Display=Monthly"
        Me.chckFTFee.Text = ""
        Me.chckFTFee.Top = 0.564!
        Me.chckFTFee.Width = 0.1806!
        '
        'chckPTFee
        '
        Me.chckPTFee.Checked = True
        Me.chckPTFee.DataField = ""
        Me.chckPTFee.Height = 0.1667!
        Me.chckPTFee.Left = 0.267!
        Me.chckPTFee.Name = "chckPTFee"
        Me.chckPTFee.Style = "color: Black"
        Me.chckPTFee.Tag = "Display=Monthly"
        Me.chckPTFee.Text = ""
        Me.chckPTFee.Top = 0.9800001!
        Me.chckPTFee.Width = 0.1806!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "RateTypeCode"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 7.292!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: bold; text" &
    "-align: center"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "RateTypeCode"
        Me.TextBox5.Top = 0.08299994!
        Me.TextBox5.Visible = False
        Me.TextBox5.Width = 0.625!
        '
        'Label56
        '
        Me.Label56.Height = 0.167!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.06200001!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; vertical-" &
    "align: middle; ddo-char-set: 0"
        Me.Label56.Tag = "Display=Monthly"
        Me.Label56.Text = "130 hours or more per month"
        Me.Label56.Top = 0.7310001!
        Me.Label56.Width = 1.625!
        '
        'txtFTFamilyFeeProjection
        '
        Me.txtFTFamilyFeeProjection.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFTFamilyFeeProjection.DataField = "FTFamilyFeeProjectionMonths"
        Me.txtFTFamilyFeeProjection.DistinctField = ""
        Me.txtFTFamilyFeeProjection.Height = 0.2286667!
        Me.txtFTFamilyFeeProjection.Left = 3.075!
        Me.txtFTFamilyFeeProjection.Name = "txtFTFamilyFeeProjection"
        Me.txtFTFamilyFeeProjection.OutputFormat = ""
        Me.txtFTFamilyFeeProjection.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.txtFTFamilyFeeProjection.SummaryGroup = ""
        Me.txtFTFamilyFeeProjection.Tag = "Display=Monthly"
        Me.txtFTFamilyFeeProjection.Text = "FTFamilyFeeProjection"
        Me.txtFTFamilyFeeProjection.Top = 0.669!
        Me.txtFTFamilyFeeProjection.Width = 4.832001!
        '
        'txtPTFamilyFeeProjection
        '
        Me.txtPTFamilyFeeProjection.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPTFamilyFeeProjection.DataField = "PTFamilyFeeProjectionMonths"
        Me.txtPTFamilyFeeProjection.DistinctField = ""
        Me.txtPTFamilyFeeProjection.Height = 0.2459999!
        Me.txtPTFamilyFeeProjection.Left = 3.022!
        Me.txtPTFamilyFeeProjection.Name = "txtPTFamilyFeeProjection"
        Me.txtPTFamilyFeeProjection.OutputFormat = ""
        Me.txtPTFamilyFeeProjection.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.txtPTFamilyFeeProjection.SummaryGroup = ""
        Me.txtPTFamilyFeeProjection.Tag = "Display=Monthly"
        Me.txtPTFamilyFeeProjection.Text = "PTFamilyFeeProjection"
        Me.txtPTFamilyFeeProjection.Top = 1.045!
        Me.txtPTFamilyFeeProjection.Width = 4.884!
        '
        'SecondaryParentEmploymentSchoolHeader
        '
        Me.SecondaryParentEmploymentSchoolHeader.BackColor = System.Drawing.Color.White
        Me.SecondaryParentEmploymentSchoolHeader.CanShrink = True
        Me.SecondaryParentEmploymentSchoolHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subEmploymentSchool2, Me.Label166, Me.Label167, Me.Label39, Me.Label42, Me.Label168})
        Me.SecondaryParentEmploymentSchoolHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.SecondaryParentEmploymentSchoolHeader.Height = 0.4993055!
        Me.SecondaryParentEmploymentSchoolHeader.KeepTogether = True
        Me.SecondaryParentEmploymentSchoolHeader.Name = "SecondaryParentEmploymentSchoolHeader"
        '
        'subEmploymentSchool2
        '
        Me.subEmploymentSchool2.CloseBorder = False
        Me.subEmploymentSchool2.Height = 0.2493056!
        Me.subEmploymentSchool2.Left = 0.0!
        Me.subEmploymentSchool2.Name = "subEmploymentSchool2"
        Me.subEmploymentSchool2.Report = Nothing
        Me.subEmploymentSchool2.ReportName = "rptCD9600_EmploymentSchool2"
        Me.subEmploymentSchool2.Top = 0.25!
        Me.subEmploymentSchool2.Width = 8.0!
        '
        'Label166
        '
        Me.Label166.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label166.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label166.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label166.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label166.Height = 0.25!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 0.0!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "background-color: LightGrey; color: Black; font-size: 6pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label166.Tag = ""
        Me.Label166.Text = "Parent/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Caretaker"
        Me.Label166.Top = 0.0!
        Me.Label166.Width = 0.5!
        '
        'Label167
        '
        Me.Label167.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Height = 0.25!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 0.5!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label167.Tag = ""
        Me.Label167.Text = "Employer/School"
        Me.Label167.Top = 0.0!
        Me.Label167.Width = 3.333333!
        '
        'Label39
        '
        Me.Label39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Height = 0.25!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 3.833333!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Street Address"
        Me.Label39.Top = 0.0!
        Me.Label39.Width = 2.5!
        '
        'Label42
        '
        Me.Label42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.25!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 6.333333!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label42.Tag = ""
        Me.Label42.Text = "City"
        Me.Label42.Top = 0.0!
        Me.Label42.Width = 0.8333333!
        '
        'Label168
        '
        Me.Label168.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Height = 0.25!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 7.166667!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
    End Sub

End Class
