Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Drawing

Partial Public Class CW115Report_201507
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CW115Report_201507))
        '
        'Text751
        '
        Me.Text751.Height = 0.25!
        Me.Text751.Left = 3.75!
        Me.Text751.Name = "Text751"
        Me.Text751.OutputFormat = resources.GetString("Text751.OutputFormat")
        Me.Text751.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text751.Tag = ""
        Me.Text751.Text = "ExpendituresTotalWelfare_Exempt"
        Me.Text751.Top = 3.550694!
        Me.Text751.Width = 0.6499999!
        '
        'Label752
        '
        Me.Label752.Height = 0.125!
        Me.Label752.HyperLink = Nothing
        Me.Label752.Left = 3.75!
        Me.Label752.Name = "Label752"
        Me.Label752.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label752.Tag = ""
        Me.Label752.Text = "56"
        Me.Label752.Top = 3.550694!
        Me.Label752.Width = 0.125!
        '
        'Text753
        '
        Me.Text753.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text753.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text753.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text753.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text753.DataField = "ExpendituresTotalCalLearn_Exempt"
        Me.Text753.Height = 0.25!
        Me.Text753.Left = 4.4!
        Me.Text753.Name = "Text753"
        Me.Text753.OutputFormat = resources.GetString("Text753.OutputFormat")
        Me.Text753.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text753.Tag = ""
        Me.Text753.Text = "ExpendituresTotalCalLearn_Exempt"
        Me.Text753.Top = 3.550694!
        Me.Text753.Width = 0.6499999!
        '
        'Label754
        '
        Me.Label754.Height = 0.125!
        Me.Label754.HyperLink = Nothing
        Me.Label754.Left = 4.4!
        Me.Label754.Name = "Label754"
        Me.Label754.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label754.Tag = ""
        Me.Label754.Text = "57"
        Me.Label754.Top = 3.550694!
        Me.Label754.Width = 0.125!
        '
        'Text755
        '
        Me.Text755.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text755.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text755.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text755.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text755.DataField = "ExpendituresTotalNoAid_Exempt"
        Me.Text755.Height = 0.25!
        Me.Text755.Left = 5.05!
        Me.Text755.Name = "Text755"
        Me.Text755.OutputFormat = resources.GetString("Text755.OutputFormat")
        Me.Text755.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text755.Tag = ""
        Me.Text755.Text = "ExpendituresTotalNoAid_Exempt"
        Me.Text755.Top = 3.550694!
        Me.Text755.Width = 0.6499999!
        '
        'Label756
        '
        Me.Label756.Height = 0.125!
        Me.Label756.HyperLink = Nothing
        Me.Label756.Left = 5.05!
        Me.Label756.Name = "Label756"
        Me.Label756.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label756.Tag = ""
        Me.Label756.Text = "58"
        Me.Label756.Top = 3.550694!
        Me.Label756.Width = 0.125!
        '
        'Text757
        '
        Me.Text757.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text757.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text757.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text757.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text757.DataField = "ExpendituresTotalSafetyNet_Exempt"
        Me.Text757.Height = 0.25!
        Me.Text757.Left = 5.7!
        Me.Text757.Name = "Text757"
        Me.Text757.OutputFormat = resources.GetString("Text757.OutputFormat")
        Me.Text757.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text757.Tag = ""
        Me.Text757.Text = "ExpendituresTotalSafetyNet_Exempt"
        Me.Text757.Top = 3.550694!
        Me.Text757.Width = 0.6499999!
        '
        'Label758
        '
        Me.Label758.Height = 0.125!
        Me.Label758.HyperLink = Nothing
        Me.Label758.Left = 5.7!
        Me.Label758.Name = "Label758"
        Me.Label758.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label758.Tag = ""
        Me.Label758.Text = "59"
        Me.Label758.Top = 3.550694!
        Me.Label758.Width = 0.125!
        '
        'Text759
        '
        Me.Text759.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text759.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text759.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text759.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text759.DataField = "=ExpendituresTotalWelfare_Exempt+ExpendituresTotalCalLearn_Exempt+ExpendituresTo"& _ 
    "talNoAid_Exempt+ExpendituresTotalSafetyNet_Exempt"
        Me.Text759.Height = 0.25!
        Me.Text759.Left = 6.35!
        Me.Text759.Name = "Text759"
        Me.Text759.OutputFormat = resources.GetString("Text759.OutputFormat")
        Me.Text759.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text759.Tag = ""
        Me.Text759.Text = "=ExpendituresTotalWelfare_Exempt+ExpendituresTotalCalLearn_Exempt+ExpendituresTotal"& _ 
    "NoAid_Exempt+ExpendituresTotalSafetyNet_Exempt"
        Me.Text759.Top = 3.550694!
        Me.Text759.Width = 0.6499999!
        '
        'Label760
        '
        Me.Label760.Height = 0.125!
        Me.Label760.HyperLink = Nothing
        Me.Label760.Left = 6.35!
        Me.Label760.Name = "Label760"
        Me.Label760.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label760.Tag = ""
        Me.Label760.Text = "60"
        Me.Label760.Top = 3.550694!
        Me.Label760.Width = 0.125!
        '
        'Text761
        '
        Me.Text761.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text761.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text761.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text761.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text761.DataField = "Stage1To2Welfare"
        Me.Text761.Height = 0.25!
        Me.Text761.Left = 3.75!
        Me.Text761.Name = "Text761"
        Me.Text761.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text761.Tag = ""
        Me.Text761.Text = "Stage1To2Welfare"
        Me.Text761.Top = 3.800694!
        Me.Text761.Width = 0.6499999!
        '
        'Label762
        '
        Me.Label762.Height = 0.125!
        Me.Label762.HyperLink = Nothing
        Me.Label762.Left = 3.75!
        Me.Label762.Name = "Label762"
        Me.Label762.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label762.Tag = ""
        Me.Label762.Text = "61"
        Me.Label762.Top = 3.800694!
        Me.Label762.Width = 0.125!
        '
        'Text763
        '
        Me.Text763.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text763.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text763.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text763.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text763.DataField = "Stage1To2CalLearn"
        Me.Text763.Height = 0.25!
        Me.Text763.Left = 4.4!
        Me.Text763.Name = "Text763"
        Me.Text763.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text763.Tag = ""
        Me.Text763.Text = "Stage1To2CalLearn"
        Me.Text763.Top = 3.800694!
        Me.Text763.Width = 0.6499999!
        '
        'Label764
        '
        Me.Label764.Height = 0.125!
        Me.Label764.HyperLink = Nothing
        Me.Label764.Left = 4.4!
        Me.Label764.Name = "Label764"
        Me.Label764.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label764.Tag = ""
        Me.Label764.Text = "62"
        Me.Label764.Top = 3.800694!
        Me.Label764.Width = 0.125!
        '
        'Text765
        '
        Me.Text765.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text765.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text765.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text765.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text765.DataField = "Stage1To2NoAid"
        Me.Text765.Height = 0.25!
        Me.Text765.Left = 5.05!
        Me.Text765.Name = "Text765"
        Me.Text765.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text765.Tag = ""
        Me.Text765.Text = "Stage1To2NoAid"
        Me.Text765.Top = 3.800694!
        Me.Text765.Width = 0.6499999!
        '
        'Label766
        '
        Me.Label766.Height = 0.125!
        Me.Label766.HyperLink = Nothing
        Me.Label766.Left = 5.05!
        Me.Label766.Name = "Label766"
        Me.Label766.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label766.Tag = ""
        Me.Label766.Text = "63"
        Me.Label766.Top = 3.800694!
        Me.Label766.Width = 0.125!
        '
        'Text767
        '
        Me.Text767.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text767.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text767.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text767.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text767.DataField = "Stage1To2SafetyNet"
        Me.Text767.Height = 0.25!
        Me.Text767.Left = 5.7!
        Me.Text767.Name = "Text767"
        Me.Text767.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text767.Tag = ""
        Me.Text767.Text = "Stage1To2SafetyNet"
        Me.Text767.Top = 3.800694!
        Me.Text767.Width = 0.6499999!
        '
        'Label768
        '
        Me.Label768.Height = 0.125!
        Me.Label768.HyperLink = Nothing
        Me.Label768.Left = 5.7!
        Me.Label768.Name = "Label768"
        Me.Label768.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label768.Tag = ""
        Me.Label768.Text = "64"
        Me.Label768.Top = 3.800694!
        Me.Label768.Width = 0.125!
        '
        'Text769
        '
        Me.Text769.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text769.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text769.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text769.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text769.DataField = "=Stage1To2Welfare+Stage1To2CalLearn+Stage1To2NoAid+Stage1To2SafetyNet"
        Me.Text769.Height = 0.25!
        Me.Text769.Left = 6.35!
        Me.Text769.Name = "Text769"
        Me.Text769.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text769.Tag = ""
        Me.Text769.Text = "=Stage1To2Welfare+Stage1To2CalLearn+Stage1To2NoAid+Stage1To2SafetyNet"
        Me.Text769.Top = 3.800694!
        Me.Text769.Width = 0.6499999!
        '
        'Label770
        '
        Me.Label770.Height = 0.125!
        Me.Label770.HyperLink = Nothing
        Me.Label770.Left = 6.35!
        Me.Label770.Name = "Label770"
        Me.Label770.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label770.Tag = ""
        Me.Label770.Text = "65"
        Me.Label770.Top = 3.800694!
        Me.Label770.Width = 0.125!
        '
        'Text771
        '
        Me.Text771.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text771.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text771.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text771.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text771.DataField = "=Stage1WaitToTxProgramWelfare+Stage1WaitToTxFundingWelfare+Stage1WaitToTxStaffi"& _ 
    "ngWelfare"
        Me.Text771.Height = 0.2916667!
        Me.Text771.Left = 3.75!
        Me.Text771.Name = "Text771"
        Me.Text771.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text771.Tag = ""
        Me.Text771.Text = "=Stage1WaitToTxProgramWelfare+Stage1WaitToTxFundingWelfare+Stage1WaitToTxStaffing"& _ 
    "Welfare"
        Me.Text771.Top = 4.052083!
        Me.Text771.Width = 0.6499999!
        '
        'Label772
        '
        Me.Label772.Height = 0.125!
        Me.Label772.HyperLink = Nothing
        Me.Label772.Left = 3.75!
        Me.Label772.Name = "Label772"
        Me.Label772.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label772.Tag = ""
        Me.Label772.Text = "66"
        Me.Label772.Top = 4.052083!
        Me.Label772.Width = 0.125!
        '
        'Text773
        '
        Me.Text773.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text773.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text773.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text773.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text773.DataField = "=Stage1WaitToTxProgramCalLearn+Stage1WaitToTxFundingCalLearn+Stage1WaitToTxStaf"& _ 
    "fingCalLearn"
        Me.Text773.Height = 0.2916667!
        Me.Text773.Left = 4.4!
        Me.Text773.Name = "Text773"
        Me.Text773.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text773.Tag = ""
        Me.Text773.Text = "=Stage1WaitToTxProgramCalLearn+Stage1WaitToTxFundingCalLearn+Stage1WaitToTxStaffi"& _ 
    "ngCalLearn"
        Me.Text773.Top = 4.052083!
        Me.Text773.Width = 0.6499999!
        '
        'Label774
        '
        Me.Label774.Height = 0.125!
        Me.Label774.HyperLink = Nothing
        Me.Label774.Left = 4.4!
        Me.Label774.Name = "Label774"
        Me.Label774.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label774.Tag = ""
        Me.Label774.Text = "67"
        Me.Label774.Top = 4.052083!
        Me.Label774.Width = 0.125!
        '
        'Text775
        '
        Me.Text775.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text775.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text775.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text775.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text775.DataField = "=Stage1WaitToTxProgramNoAid+Stage1WaitToTxFundingNoAid+Stage1WaitToTxStaffingNoA"& _ 
    "id"
        Me.Text775.Height = 0.2916667!
        Me.Text775.Left = 5.05!
        Me.Text775.Name = "Text775"
        Me.Text775.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text775.Tag = ""
        Me.Text775.Text = "=Stage1WaitToTxProgramNoAid+Stage1WaitToTxFundingNoAid+Stage1WaitToTxStaffingNoA"& _ 
    "id"
        Me.Text775.Top = 4.052083!
        Me.Text775.Width = 0.6499999!
        '
        'Label776
        '
        Me.Label776.Height = 0.125!
        Me.Label776.HyperLink = Nothing
        Me.Label776.Left = 5.05!
        Me.Label776.Name = "Label776"
        Me.Label776.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label776.Tag = ""
        Me.Label776.Text = "68"
        Me.Label776.Top = 4.052083!
        Me.Label776.Width = 0.125!
        '
        'Text777
        '
        Me.Text777.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text777.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text777.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text777.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text777.DataField = "=Stage1WaitToTxProgramSafetyNet+Stage1WaitToTxFundingSafetyNet+Stage1WaitToTxSta"& _ 
    "ffingSafetyNet"
        Me.Text777.Height = 0.2916667!
        Me.Text777.Left = 5.7!
        Me.Text777.Name = "Text777"
        Me.Text777.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text777.Tag = ""
        Me.Text777.Text = "=Stage1WaitToTxProgramSafetyNet+Stage1WaitToTxFundingSafetyNet+Stage1WaitToTxSta"& _ 
    "ffingSafetyNet"
        Me.Text777.Top = 4.052083!
        Me.Text777.Width = 0.6499999!
        '
        'Label778
        '
        Me.Label778.Height = 0.125!
        Me.Label778.HyperLink = Nothing
        Me.Label778.Left = 5.7!
        Me.Label778.Name = "Label778"
        Me.Label778.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label778.Tag = ""
        Me.Label778.Text = "69"
        Me.Label778.Top = 4.052083!
        Me.Label778.Width = 0.125!
        '
        'Text779
        '
        Me.Text779.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text779.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text779.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text779.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text779.DataField = resources.GetString("Text779.DataField")
        Me.Text779.Height = 0.2916667!
        Me.Text779.Left = 6.35!
        Me.Text779.Name = "Text779"
        Me.Text779.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text779.Tag = ""
        Me.Text779.Text = resources.GetString("Text779.Text")
        Me.Text779.Top = 4.052083!
        Me.Text779.Width = 0.6499999!
        '
        'Label780
        '
        Me.Label780.Height = 0.125!
        Me.Label780.HyperLink = Nothing
        Me.Label780.Left = 6.35!
        Me.Label780.Name = "Label780"
        Me.Label780.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label780.Tag = ""
        Me.Label780.Text = "70"
        Me.Label780.Top = 4.052083!
        Me.Label780.Width = 0.125!
        '
        'Text781
        '
        Me.Text781.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text781.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text781.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text781.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text781.DataField = "Stage1WaitToTxProgramWelfare"
        Me.Text781.Height = 0.25!
        Me.Text781.Left = 3.75!
        Me.Text781.Name = "Text781"
        Me.Text781.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text781.Tag = ""
        Me.Text781.Text = "Stage1WaitToTxProgramWelfare"
        Me.Text781.Top = 4.34375!
        Me.Text781.Width = 0.6499999!
        '
        'Label782
        '
        Me.Label782.Height = 0.125!
        Me.Label782.HyperLink = Nothing
        Me.Label782.Left = 3.75!
        Me.Label782.Name = "Label782"
        Me.Label782.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label782.Tag = ""
        Me.Label782.Text = "71"
        Me.Label782.Top = 4.34375!
        Me.Label782.Width = 0.125!
        '
        'Text783
        '
        Me.Text783.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text783.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text783.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text783.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text783.DataField = "Stage1WaitToTxProgramCalLearn"
        Me.Text783.Height = 0.25!
        Me.Text783.Left = 4.4!
        Me.Text783.Name = "Text783"
        Me.Text783.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text783.Tag = ""
        Me.Text783.Text = "Stage1WaitToTxProgramCalLearn"
        Me.Text783.Top = 4.34375!
        Me.Text783.Width = 0.6499999!
        '
        'Label784
        '
        Me.Label784.Height = 0.125!
        Me.Label784.HyperLink = Nothing
        Me.Label784.Left = 4.4!
        Me.Label784.Name = "Label784"
        Me.Label784.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label784.Tag = ""
        Me.Label784.Text = "72"
        Me.Label784.Top = 4.34375!
        Me.Label784.Width = 0.125!
        '
        'Text785
        '
        Me.Text785.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text785.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text785.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text785.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text785.DataField = "Stage1WaitToTxProgramNoAid"
        Me.Text785.Height = 0.25!
        Me.Text785.Left = 5.05!
        Me.Text785.Name = "Text785"
        Me.Text785.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text785.Tag = ""
        Me.Text785.Text = "Stage1WaitToTxProgramNoAid"
        Me.Text785.Top = 4.34375!
        Me.Text785.Width = 0.6499999!
        '
        'Label786
        '
        Me.Label786.Height = 0.125!
        Me.Label786.HyperLink = Nothing
        Me.Label786.Left = 5.05!
        Me.Label786.Name = "Label786"
        Me.Label786.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label786.Tag = ""
        Me.Label786.Text = "73"
        Me.Label786.Top = 4.34375!
        Me.Label786.Width = 0.125!
        '
        'Text787
        '
        Me.Text787.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text787.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text787.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text787.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text787.DataField = "Stage1WaitToTxProgramSafetyNet"
        Me.Text787.Height = 0.25!
        Me.Text787.Left = 5.7!
        Me.Text787.Name = "Text787"
        Me.Text787.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text787.Tag = ""
        Me.Text787.Text = "Stage1WaitToTxProgramSafetyNet"
        Me.Text787.Top = 4.34375!
        Me.Text787.Width = 0.6499999!
        '
        'Label788
        '
        Me.Label788.Height = 0.125!
        Me.Label788.HyperLink = Nothing
        Me.Label788.Left = 5.7!
        Me.Label788.Name = "Label788"
        Me.Label788.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label788.Tag = ""
        Me.Label788.Text = "74"
        Me.Label788.Top = 4.34375!
        Me.Label788.Width = 0.125!
        '
        'Text789
        '
        Me.Text789.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text789.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text789.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text789.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text789.DataField = "=Stage1WaitToTxProgramWelfare+Stage1WaitToTxProgramCalLearn+Stage1WaitToTxProgr"& _ 
    "amNoAid+Stage1WaitToTxProgramSafetyNet"
        Me.Text789.Height = 0.25!
        Me.Text789.Left = 6.35!
        Me.Text789.Name = "Text789"
        Me.Text789.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text789.Tag = ""
        Me.Text789.Text = "=Stage1WaitToTxProgramWelfare+Stage1WaitToTxProgramCalLearn+Stage1WaitToTxProgram"& _ 
    "NoAid+Stage1WaitToTxProgramSafetyNet"
        Me.Text789.Top = 4.34375!
        Me.Text789.Width = 0.6499999!
        '
        'Label790
        '
        Me.Label790.Height = 0.125!
        Me.Label790.HyperLink = Nothing
        Me.Label790.Left = 6.35!
        Me.Label790.Name = "Label790"
        Me.Label790.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label790.Tag = ""
        Me.Label790.Text = "75"
        Me.Label790.Top = 4.34375!
        Me.Label790.Width = 0.125!
        '
        'Text791
        '
        Me.Text791.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text791.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text791.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text791.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text791.DataField = "Stage1WaitToTxFundingWelfare"
        Me.Text791.Height = 0.2916667!
        Me.Text791.Left = 3.75!
        Me.Text791.Name = "Text791"
        Me.Text791.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text791.Tag = ""
        Me.Text791.Text = "Stage1WaitToTxFundingWelfare"
        Me.Text791.Top = 4.593056!
        Me.Text791.Width = 0.6499999!
        '
        'Label792
        '
        Me.Label792.Height = 0.125!
        Me.Label792.HyperLink = Nothing
        Me.Label792.Left = 3.75!
        Me.Label792.Name = "Label792"
        Me.Label792.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label792.Tag = ""
        Me.Label792.Text = "76"
        Me.Label792.Top = 4.593056!
        Me.Label792.Width = 0.125!
        '
        'Text793
        '
        Me.Text793.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text793.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text793.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text793.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text793.DataField = "Stage1WaitToTxFundingCalLearn"
        Me.Text793.Height = 0.2916667!
        Me.Text793.Left = 4.4!
        Me.Text793.Name = "Text793"
        Me.Text793.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text793.Tag = ""
        Me.Text793.Text = "Stage1WaitToTxFundingCalLearn"
        Me.Text793.Top = 4.593056!
        Me.Text793.Width = 0.6499999!
        '
        'Label794
        '
        Me.Label794.Height = 0.125!
        Me.Label794.HyperLink = Nothing
        Me.Label794.Left = 4.4!
        Me.Label794.Name = "Label794"
        Me.Label794.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label794.Tag = ""
        Me.Label794.Text = "77"
        Me.Label794.Top = 4.593056!
        Me.Label794.Width = 0.125!
        '
        'Text795
        '
        Me.Text795.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text795.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text795.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text795.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text795.DataField = "Stage1WaitToTxFundingNoAid"
        Me.Text795.Height = 0.2916667!
        Me.Text795.Left = 5.05!
        Me.Text795.Name = "Text795"
        Me.Text795.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text795.Tag = ""
        Me.Text795.Text = "Stage1WaitToTxFundingNoAid"
        Me.Text795.Top = 4.593056!
        Me.Text795.Width = 0.6499999!
        '
        'Label796
        '
        Me.Label796.Height = 0.125!
        Me.Label796.HyperLink = Nothing
        Me.Label796.Left = 5.05!
        Me.Label796.Name = "Label796"
        Me.Label796.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label796.Tag = ""
        Me.Label796.Text = "78"
        Me.Label796.Top = 4.593056!
        Me.Label796.Width = 0.125!
        '
        'Text797
        '
        Me.Text797.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text797.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text797.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text797.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text797.DataField = "Stage1WaitToTxFundingSafetyNet"
        Me.Text797.Height = 0.2916667!
        Me.Text797.Left = 5.7!
        Me.Text797.Name = "Text797"
        Me.Text797.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text797.Tag = ""
        Me.Text797.Text = "Stage1WaitToTxFundingSafetyNet"
        Me.Text797.Top = 4.593056!
        Me.Text797.Width = 0.6499999!
        '
        'Label798
        '
        Me.Label798.Height = 0.125!
        Me.Label798.HyperLink = Nothing
        Me.Label798.Left = 5.7!
        Me.Label798.Name = "Label798"
        Me.Label798.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label798.Tag = ""
        Me.Label798.Text = "79"
        Me.Label798.Top = 4.593056!
        Me.Label798.Width = 0.125!
        '
        'Text799
        '
        Me.Text799.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text799.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text799.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text799.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text799.DataField = "=Stage1WaitToTxFundingWelfare+Stage1WaitToTxFundingCalLearn+Stage1WaitToTxFundi"& _ 
    "ngNoAid+Stage1WaitToTxFundingSafetyNet"
        Me.Text799.Height = 0.2916667!
        Me.Text799.Left = 6.35!
        Me.Text799.Name = "Text799"
        Me.Text799.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text799.Tag = ""
        Me.Text799.Text = "=Stage1WaitToTxFundingWelfare+Stage1WaitToTxFundingCalLearn+Stage1WaitToTxFundin"& _ 
    "gNoAid+Stage1WaitToTxFundingSafetyNet"
        Me.Text799.Top = 4.593056!
        Me.Text799.Width = 0.6499999!
        '
        'Label800
        '
        Me.Label800.Height = 0.125!
        Me.Label800.HyperLink = Nothing
        Me.Label800.Left = 6.35!
        Me.Label800.Name = "Label800"
        Me.Label800.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label800.Tag = ""
        Me.Label800.Text = "80"
        Me.Label800.Top = 4.593056!
        Me.Label800.Width = 0.125!
        '
        'Text801
        '
        Me.Text801.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text801.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text801.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text801.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text801.DataField = "Stage1WaitToTxStaffingWelfare"
        Me.Text801.Height = 0.2916667!
        Me.Text801.Left = 3.75!
        Me.Text801.Name = "Text801"
        Me.Text801.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text801.Tag = ""
        Me.Text801.Text = "Stage1WaitToTxStaffingWelfare"
        Me.Text801.Top = 4.882639!
        Me.Text801.Width = 0.6499999!
        '
        'Label802
        '
        Me.Label802.Height = 0.125!
        Me.Label802.HyperLink = Nothing
        Me.Label802.Left = 3.75!
        Me.Label802.Name = "Label802"
        Me.Label802.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label802.Tag = ""
        Me.Label802.Text = "81"
        Me.Label802.Top = 4.882639!
        Me.Label802.Width = 0.125!
        '
        'Text803
        '
        Me.Text803.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text803.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text803.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text803.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text803.DataField = "Stage1WaitToTxStaffingCalLearn"
        Me.Text803.Height = 0.2916667!
        Me.Text803.Left = 4.4!
        Me.Text803.Name = "Text803"
        Me.Text803.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text803.Tag = ""
        Me.Text803.Text = "Stage1WaitToTxStaffingCalLearn"
        Me.Text803.Top = 4.882639!
        Me.Text803.Width = 0.6499999!
        '
        'Label804
        '
        Me.Label804.Height = 0.125!
        Me.Label804.HyperLink = Nothing
        Me.Label804.Left = 4.4!
        Me.Label804.Name = "Label804"
        Me.Label804.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label804.Tag = ""
        Me.Label804.Text = "82"
        Me.Label804.Top = 4.882639!
        Me.Label804.Width = 0.125!
        '
        'Text805
        '
        Me.Text805.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text805.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text805.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text805.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text805.DataField = "Stage1WaitToTxStaffingNoAid"
        Me.Text805.Height = 0.2916667!
        Me.Text805.Left = 5.05!
        Me.Text805.Name = "Text805"
        Me.Text805.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _ 
    "-align: right; vertical-align: bottom"
        Me.Text805.Tag = ""
        Me.Text805.Text = "Stage1WaitToTxStaffingNoAid"
        Me.Text805.Top = 4.882639!
        Me.Text805.Width = 0.6499999!
        '
        'Label806
        '
        Me.Label806.Height = 0.125!
        Me.Label806.HyperLink = Nothing
    End Sub

End Class
