Partial Public Class MELRATIA9600Report
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Label198.Left = 5.864583!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label198.Tag = ""
        Me.Label198.Text = "CalWORKS Activities"
        Me.Label198.Top = 1.5!
        Me.Label198.Width = 1.25!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.2916667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.239583!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label5.Tag = ""
        Me.Label5.Text = ""
        Me.Label5.Top = 1.708333!
        Me.Label5.Width = 0.5!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.2916667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.739583!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = ""
        Me.Label7.Top = 1.708333!
        Me.Label7.Width = 1.416667!
        '
        'Label8
        '
        Me.Label8.Height = 0.125!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.864583!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Diversion"
        Me.Label8.Top = 1.791667!
        Me.Label8.Width = 1.25!
        '
        'Label199
        '
        Me.Label199.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label199.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label199.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label199.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label199.Height = 0.5833333!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 7.156!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label199.Tag = ""
        Me.Label199.Text = "Date parent became" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ineligible for aid:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date:"
        Me.Label199.Top = 1.417!
        Me.Label199.Width = 0.8407502!
        '
        'txtCashAidTermDate
        '
        Me.txtCashAidTermDate.DataField = "CashAidTermDate"
        Me.txtCashAidTermDate.Height = 0.125!
        Me.txtCashAidTermDate.Left = 7.406!
        Me.txtCashAidTermDate.Name = "txtCashAidTermDate"
        Me.txtCashAidTermDate.OutputFormat = "M/d/yyyy"
        Me.txtCashAidTermDate.Style = "background-color: White; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtCashAidTermDate.Tag = "Source=IneligibilityDate"
        Me.txtCashAidTermDate.Text = "CashAidTermDate"
        Me.txtCashAidTermDate.Top = 1.750333!
        Me.txtCashAidTermDate.Width = 0.5!
        '
        'Label200
        '
        Me.Label200.Height = 0.15625!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 5.239583!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label200.Tag = ""
        Me.Label200.Text = "Stage 1"
        Me.Label200.Top = 2.125!
        Me.Label200.Width = 0.3333333!
        '
        'txtStage1Date
        '
        Me.txtStage1Date.DataField = "Stage1Date"
        Me.txtStage1Date.Height = 0.125!
        Me.txtStage1Date.Left = 5.572917!
        Me.txtStage1Date.Name = "txtStage1Date"
        Me.txtStage1Date.OutputFormat = "M/d/yyyy"
        Me.txtStage1Date.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left"
        Me.txtStage1Date.Tag = "Source=Stage1Date"
        Me.txtStage1Date.Text = "Stage1Date"
        Me.txtStage1Date.Top = 2.125!
        Me.txtStage1Date.Width = 0.5416667!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 6.989583!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Stage 3"
        Me.Label16.Top = 2.323!
        Me.Label16.Width = 0.375!
        '
        'txtStage3Date
        '
        Me.txtStage3Date.DataField = "Stage3Date"
        Me.txtStage3Date.Height = 0.125!
        Me.txtStage3Date.Left = 7.364583!
        Me.txtStage3Date.Name = "txtStage3Date"
        Me.txtStage3Date.OutputFormat = "M/d/yyyy"
        Me.txtStage3Date.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left"
        Me.txtStage3Date.Tag = "Source=Stage3Date"
        Me.txtStage3Date.Text = "Stage3Date"
        Me.txtStage3Date.Top = 2.323!
        Me.txtStage3Date.Width = 0.5416667!
        '
        'Label18
        '
        Me.Label18.Height = 0.1666667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 6.114583!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Stage 2"
        Me.Label18.Top = 2.125!
        Me.Label18.Width = 0.395417!
        '
        'txtStage2Date
        '
        Me.txtStage2Date.DataField = "Stage2Date"
        Me.txtStage2Date.Height = 0.125!
        Me.txtStage2Date.Left = 6.447917!
        Me.txtStage2Date.Name = "txtStage2Date"
        Me.txtStage2Date.OutputFormat = "M/d/yyyy"
        Me.txtStage2Date.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left"
        Me.txtStage2Date.Tag = "Source=Stage2Date"
        Me.txtStage2Date.Text = "Stage2Date"
        Me.txtStage2Date.Top = 2.323!
        Me.txtStage2Date.Width = 0.5416667!
        '
        'Line21
        '
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 7.406!
        Me.Line21.LineWeight = 0.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 1.875333!
        Me.Line21.Width = 0.520833!
        Me.Line21.X1 = 7.406!
        Me.Line21.X2 = 7.926833!
        Me.Line21.Y1 = 1.875333!
        Me.Line21.Y2 = 1.875333!
        '
        'Line22
        '
        Me.Line22.Height = 0.0!
        Me.Line22.Left = 5.572917!
        Me.Line22.LineWeight = 0.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 2.239583!
        Me.Line22.Width = 0.541666!
        Me.Line22.X1 = 5.572917!
        Me.Line22.X2 = 6.114583!
        Me.Line22.Y1 = 2.239583!
        Me.Line22.Y2 = 2.239583!
        '
        'Line23
        '
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 6.447917!
        Me.Line23.LineWeight = 0.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 2.437583!
        Me.Line23.Width = 0.541666!
        Me.Line23.X1 = 6.447917!
        Me.Line23.X2 = 6.989583!
        Me.Line23.Y1 = 2.437583!
        Me.Line23.Y2 = 2.437583!
        '
        'Line24
        '
        Me.Line24.Height = 0.0!
        Me.Line24.Left = 7.364583!
        Me.Line24.LineWeight = 0.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 2.437583!
        Me.Line24.Width = 0.5625!
        Me.Line24.X1 = 7.364583!
        Me.Line24.X2 = 7.927083!
        Me.Line24.Y1 = 2.437583!
        Me.Line24.Y2 = 2.437583!
        '
        'subEligibility
        '
        Me.subEligibility.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subEligibility.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subEligibility.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subEligibility.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subEligibility.CloseBorder = False
        Me.subEligibility.Height = 0.333!
        Me.subEligibility.Left = 0.0!
        Me.subEligibility.Name = "subEligibility"
        Me.subEligibility.Report = Nothing
        Me.subEligibility.ReportName = "rptCD9600_Eligibility"
        Me.subEligibility.Top = 0.4166667!
        Me.subEligibility.Width = 8.0!
        '
        'Label60
        '
        Me.Label60.Height = 0.1666667!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.141!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 7.8pt; font-weight: bold; text-align: left"
        Me.Label60.Tag = ""
        Me.Label60.Text = "Reason for Needing Service. "
        Me.Label60.Top = 0.7920001!
        Me.Label60.Width = 1.546333!
        '
        'Label62
        '
        Me.Label62.Height = 0.1666667!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0.167!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-size: 7.8pt; font-weight: bold; text-align: left"
        Me.Label62.Tag = ""
        Me.Label62.Text = "Employment/Training Information."
        Me.Label62.Top = 2.573!
        Me.Label62.Width = 2.24!
        '
        'Label194
        '
        Me.Label194.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label194.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label194.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label194.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label194.Height = 0.3333333!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 5.239583!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "background-color: LightGrey; color: Black; font-size: 6pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label194.Tag = ""
        Me.Label194.Text = "  Parent/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Caretaker"
        Me.Label194.Top = 1.083333!
        Me.Label194.Width = 0.5!
        '
        'txtActivity
        '
        Me.txtActivity.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtActivity.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txtActivity.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtActivity.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtActivity.DataField = "Activity"
        Me.txtActivity.Height = 0.2916667!
        Me.txtActivity.Left = 5.239583!
        Me.txtActivity.Name = "txtActivity"
        Me.txtActivity.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtActivity.Tag = "Source=Activity"
        Me.txtActivity.Text = "Activity"
        Me.txtActivity.Top = 1.416667!
        Me.txtActivity.Width = 0.5!
        '
        'txtDiversion
        '
        Me.txtDiversion.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDiversion.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txtDiversion.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDiversion.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDiversion.DataField = "Diversion"
        Me.txtDiversion.Height = 0.2916667!
        Me.txtDiversion.Left = 5.239583!
        Me.txtDiversion.Name = "txtDiversion"
        Me.txtDiversion.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center"
        Me.txtDiversion.Tag = "Source=Diversion"
        Me.txtDiversion.Text = "Diversion"
        Me.txtDiversion.Top = 1.708333!
        Me.txtDiversion.Width = 0.5!
        '
        'Label49
        '
        Me.Label49.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Height = 0.2810002!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 5.239999!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "background-color: LightGrey; color: Black; font-size: 6pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label49.Tag = ""
        Me.Label49.Text = ""
        Me.Label49.Top = 2.292!
        Me.Label49.Width = 2.760002!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "Stage2Date"
        Me.TextBox7.Height = 0.125!
        Me.TextBox7.Left = 6.448!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = "M/d/yyyy"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox7.Tag = "Source=Stage2Date"
        Me.TextBox7.Text = "Stage1Date"
        Me.TextBox7.Top = 2.115!
        Me.TextBox7.Width = 0.5416667!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 6.448!
        Me.Line11.LineWeight = 0.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 2.229583!
        Me.Line11.Width = 0.541667!
        Me.Line11.X1 = 6.448!
        Me.Line11.X2 = 6.989667!
        Me.Line11.Y1 = 2.229583!
        Me.Line11.Y2 = 2.229583!
        '
        'Label63
        '
        Me.Label63.Height = 0.1666667!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 6.99!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Stage 3"
        Me.Label63.Top = 2.115!
        Me.Label63.Width = 0.395417!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "Stage3Date"
        Me.TextBox8.Height = 0.125!
        Me.TextBox8.Left = 7.364!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = "M/d/yyyy"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox8.Tag = "Source=Stage3Date"
        Me.TextBox8.Text = "Stage3Date"
        Me.TextBox8.Top = 2.115!
        Me.TextBox8.Width = 0.5416667!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 7.365!
        Me.Line12.LineWeight = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 2.23!
        Me.Line12.Width = 0.541666!
        Me.Line12.X1 = 7.365!
        Me.Line12.X2 = 7.906666!
        Me.Line12.Y1 = 2.23!
        Me.Line12.Y2 = 2.23!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.BackColor = System.Drawing.Color.White
        Me.GroupFooter2.CanGrow = False
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtSignatureDate, Me.Label156, Me.Label152, Me.SignImage, Me.Label279, Me.txtAgencyPhoneExtension, Me.Label154, Me.txtTitle, Me.lblEffectiveDate, Me.CheckBox7, Me.Label141, Me.Label142, Me.Label145, Me.Label147, Me.Label148, Me.Label149, Me.Label150, Me.Label151, Me.Label153, Me.Label155, Me.Label157, Me.Label158, Me.Label159, Me.txtFirstEnrolled, Me.txtTermDate, Me.txtEffectiveDate, Me.Label280, Me.CheckBox8, Me.Line10, Me.Label59, Me.Label143})
        Me.GroupFooter2.Height = 1.566666!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'txtSignatureDate
        '
        Me.txtSignatureDate.DataField = "SignatureDate"
        Me.txtSignatureDate.DistinctField = ""
        Me.txtSignatureDate.Height = 0.163!
        Me.txtSignatureDate.Left = 6.741!
        Me.txtSignatureDate.Name = "txtSignatureDate"
        Me.txtSignatureDate.OutputFormat = "M/d/yyyy"
        Me.txtSignatureDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtSignatureDate.SummaryGroup = ""
        Me.txtSignatureDate.Tag = "SignatureDate"
        Me.txtSignatureDate.Text = "SignatureDate"
        Me.txtSignatureDate.Top = 0.849!
        Me.txtSignatureDate.Width = 1.176!
        '
        'Label156
        '
        Me.Label156.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label156.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label156.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label156.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label156.Height = 0.363!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 6.719333!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label156.Tag = ""
        Me.Label156.Text = "Date"
        Me.Label156.Top = 0.71!
        Me.Label156.Width = 1.291667!
        '
        'Label152
        '
        Me.Label152.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label152.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label152.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label152.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label152.Height = 0.3630001!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 0.0!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label152.Tag = ""
        Me.Label152.Text = "Signature of Authorized Agency Representative "
        Me.Label152.Top = 0.71!
        Me.Label152.Width = 3.833!
        '
        'SignImage
        '
        Me.SignImage.DataField = "Signature"
        Me.SignImage.Height = 0.3539999!
        Me.SignImage.HyperLink = Nothing
        Me.SignImage.ImageBytes = Nothing
        Me.SignImage.Left = 0.042!
        Me.SignImage.LineWeight = 4.0!
        Me.SignImage.Name = "SignImage"
        Me.SignImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
        Me.SignImage.Top = 0.71!
        Me.SignImage.Width = 3.791!
        '
        'Label279
        '
        Me.Label279.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label279.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label279.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label279.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label279.Height = 0.46!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 2.734!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = "Date Notice of Action Sent"
        Me.Label279.Top = 0.25!
        Me.Label279.Width = 1.098667!
        '
        'txtAgencyPhoneExtension
        '
        Me.txtAgencyPhoneExtension.DataField = "AgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Height = 0.188!
        Me.txtAgencyPhoneExtension.Left = 5.491!
        Me.txtAgencyPhoneExtension.Name = "txtAgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-spa" &
    "ce: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyPhoneExtension.Tag = ""
        Me.txtAgencyPhoneExtension.Text = Nothing
        Me.txtAgencyPhoneExtension.Top = 0.8850001!
        Me.txtAgencyPhoneExtension.Width = 1.208333!
        '
        'Label154
        '
        Me.Label154.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Height = 0.363!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 5.427667!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label154.Tag = ""
        Me.Label154.Text = "Telephone Number"
        Me.Label154.Top = 0.71!
        Me.Label154.Width = 1.291667!
        '
        'txtTitle
        '
        Me.txtTitle.Height = 0.188!
        Me.txtTitle.Left = 3.91!
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.txtTitle.Tag = ""
        Me.txtTitle.Text = Nothing
        Me.txtTitle.Top = 0.8850001!
        Me.txtTitle.Visible = False
        Me.txtTitle.Width = 1.208333!
        '
        'lblEffectiveDate
        '
        Me.lblEffectiveDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblEffectiveDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblEffectiveDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblEffectiveDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblEffectiveDate.Height = 0.1666667!
        Me.lblEffectiveDate.HyperLink = Nothing
        Me.lblEffectiveDate.Left = 5.428!
        Me.lblEffectiveDate.Name = "lblEffectiveDate"
        Me.lblEffectiveDate.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.lblEffectiveDate.Tag = ""
        Me.lblEffectiveDate.Text = "9600 Effective Date"
        Me.lblEffectiveDate.Top = 1.375!
        Me.lblEffectiveDate.Width = 2.583333!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "SectionVIIEligibilityAccepted"
        Me.CheckBox7.Height = 0.177!
        Me.CheckBox7.Left = 1.468!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 0.24!
        Me.CheckBox7.Width = 0.2403332!
        '
        'Label141
        '
        Me.Label141.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Height = 0.25!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 0.0!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "background-color: Silver; color: Black; font-size: 11pt; font-weight: bold; text-" &
    "align: left; ddo-char-set: 1"
        Me.Label141.Tag = ""
        Me.Label141.Text = "Section VII. For Office Use Only   "
        Me.Label141.Top = 0.0!
        Me.Label141.Width = 8.0!
        '
        'Label142
        '
        Me.Label142.Height = 0.1666667!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 2.366!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label142.Tag = ""
        Me.Label142.Text = "(Certification is not complete until eligibility is reviewed, signed, and dated by" &
    " an agency representative)"
        Me.Label142.Top = 0.042!
        Me.Label142.Width = 5.551!
        '
        'Label145
        '
        Me.Label145.Height = 0.1780001!
        Me.Label145.HyperLink = Nothing
        Me.Label145.Left = 1.637!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label145.Tag = ""
        Me.Label145.Text = "Accepted- FRPM Site"
        Me.Label145.Top = 0.25!
        Me.Label145.Width = 1.097!
        '
        'Label147
        '
        Me.Label147.Height = 0.15625!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 1.037!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label147.Tag = ""
        Me.Label147.Text = "Denied"
        Me.Label147.Top = 0.261!
        Me.Label147.Width = 0.421!
        '
        'Label148
        '
        Me.Label148.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Height = 0.46!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 3.833!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label148.Tag = ""
        Me.Label148.Text = "Date Notice of Action Given"
        Me.Label148.Top = 0.25!
        Me.Label148.Width = 1.595!
        '
        'Label149
        '
        Me.Label149.Height = 0.125!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 3.917!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label149.Tag = ""
        Me.Label149.Text = "(Attach copy)"
        Me.Label149.Top = 0.417!
        Me.Label149.Width = 0.6875!
        '
        'Label150
        '
        Me.Label150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Height = 0.46!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 5.428!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label150.Tag = ""
        Me.Label150.Text = "First date of subsidized service"
        Me.Label150.Top = 0.25!
        Me.Label150.Width = 1.280334!
        '
        'Label151
        '
        Me.Label151.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label151.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label151.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label151.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label151.Height = 0.46!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 6.719!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label151.Tag = ""
        Me.Label151.Text = "Last date of enrollment"
        Me.Label151.Top = 0.25!
        Me.Label151.Width = 1.281!
        '
        'Label153
        '
        Me.Label153.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label153.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label153.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label153.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label153.Height = 0.363!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 3.844!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label153.Tag = ""
        Me.Label153.Text = "Title"
        Me.Label153.Top = 0.71!
        Me.Label153.Width = 1.583667!
        '
        'Label155
        '
        Me.Label155.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label155.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label155.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label155.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label155.Height = 0.302!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 5.427667!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label155.Tag = ""
        Me.Label155.Text = "Telephone Number"
        Me.Label155.Top = 1.073!
        Me.Label155.Width = 1.291667!
        '
        'Label157
        '
        Me.Label157.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label157.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label157.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label157.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label157.Height = 0.302!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 6.719333!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label157.Tag = ""
        Me.Label157.Text = "Date"
        Me.Label157.Top = 1.073!
        Me.Label157.Width = 1.291667!
        '
        'Label158
        '
        Me.Label158.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Height = 0.302!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 3.844!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label158.Tag = ""
        Me.Label158.Text = "Title"
        Me.Label158.Top = 1.073!
        Me.Label158.Width = 1.583667!
        '
        'Label159
        '
        Me.Label159.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Height = 0.3019998!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 0.0!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label159.Tag = ""
        Me.Label159.Text = "Signature of Supervisor (Optional) "
        Me.Label159.Top = 1.073!
        Me.Label159.Width = 3.833!
        '
        'txtFirstEnrolled
        '
        Me.txtFirstEnrolled.DataField = "InitialServiceDate"
        Me.txtFirstEnrolled.Height = 0.1666667!
        Me.txtFirstEnrolled.Left = 5.875!
        Me.txtFirstEnrolled.Name = "txtFirstEnrolled"
        Me.txtFirstEnrolled.OutputFormat = "M/d/yyyy"
        Me.txtFirstEnrolled.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtFirstEnrolled.Tag = ""
        Me.txtFirstEnrolled.Text = "InitialServiceDate"
        Me.txtFirstEnrolled.Top = 0.4166667!
        Me.txtFirstEnrolled.Width = 0.791666!
        '
        'txtTermDate
        '
        Me.txtTermDate.DataField = "TermDate"
        Me.txtTermDate.Height = 0.1666667!
        Me.txtTermDate.Left = 6.875!
        Me.txtTermDate.Name = "txtTermDate"
        Me.txtTermDate.OutputFormat = "M/d/yyyy"
        Me.txtTermDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtTermDate.Tag = ""
        Me.txtTermDate.Text = "TermDate"
        Me.txtTermDate.Top = 0.4166667!
        Me.txtTermDate.Width = 1.0!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEffectiveDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEffectiveDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEffectiveDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1659722!
        Me.txtEffectiveDate.Left = 6.718973!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = "M/d/yyyy"
        Me.txtEffectiveDate.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = Nothing
        Me.txtEffectiveDate.Top = 1.375!
        Me.txtEffectiveDate.Width = 1.291667!
        '
        'Label280
        '
        Me.Label280.Height = 0.125!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 2.812!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label280.Tag = ""
        Me.Label280.Text = "(Attach copy)"
        Me.Label280.Top = 0.5!
        Me.Label280.Width = 0.6875!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "SectionVIIEligibilityDenied"
        Me.CheckBox8.Height = 0.177!
        Me.CheckBox8.Left = 0.8700001!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 0.251!
        Me.CheckBox8.Width = 0.1669999!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.448!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 0.5420001!
        Me.Line10.Width = 2.234!
        Me.Line10.X1 = 0.448!
        Me.Line10.X2 = 2.682!
        Me.Line10.Y1 = 0.5420001!
        Me.Line10.Y2 = 0.5420001!
        '
        'Label59
        '
        Me.Label59.Height = 0.1780001!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.042!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label59.Tag = ""
        Me.Label59.Text = "Name:"
        Me.Label59.Top = 0.428!
        Me.Label59.Width = 1.097!
        '
        'Label143
        '
        Me.Label143.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
