Partial Public Class AnnualImmunizationReport_Worksheet_Copy
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnnualImmunizationReport_Worksheet_Copy))
        '
        'Label134
        '
        Me.Label134.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.DataField = "DTD0"
        Me.Label134.Height = 0.2083333!
        Me.Label134.Left = 4.041667!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label134.Tag = ""
        Me.Label134.Text = "DTD0"
        Me.Label134.Top = 0!
        Me.Label134.Width = 0.2916667!
        '
        'Label135
        '
        Me.Label135.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label135.DataField = "DTD1"
        Me.Label135.Height = 0.2083333!
        Me.Label135.Left = 4.333333!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label135.Tag = ""
        Me.Label135.Text = "DTD1"
        Me.Label135.Top = 0!
        Me.Label135.Width = 0.2916667!
        '
        'Label136
        '
        Me.Label136.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.DataField = "DTD2"
        Me.Label136.Height = 0.2083333!
        Me.Label136.Left = 4.625!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label136.Tag = ""
        Me.Label136.Text = "DTD2"
        Me.Label136.Top = 0!
        Me.Label136.Width = 0.2916667!
        '
        'Label137
        '
        Me.Label137.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label137.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label137.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label137.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label137.DataField = "DTD3"
        Me.Label137.Height = 0.2083333!
        Me.Label137.Left = 4.916667!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label137.Tag = ""
        Me.Label137.Text = "DTD3"
        Me.Label137.Top = 0!
        Me.Label137.Width = 0.2916667!
        '
        'Label138
        '
        Me.Label138.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.DataField = "DTD4"
        Me.Label138.Height = 0.2083333!
        Me.Label138.Left = 5.208333!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label138.Tag = ""
        Me.Label138.Text = "DTD4"
        Me.Label138.Top = 0!
        Me.Label138.Width = 0.2916667!
        '
        'Label139
        '
        Me.Label139.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label139.DataField = "MMR0"
        Me.Label139.Height = 0.2083333!
        Me.Label139.Left = 5.5!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label139.Tag = ""
        Me.Label139.Text = "MMR0"
        Me.Label139.Top = 0!
        Me.Label139.Width = 0.2916667!
        '
        'Label140
        '
        Me.Label140.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label140.DataField = "MMR1"
        Me.Label140.Height = 0.2083333!
        Me.Label140.Left = 5.791667!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label140.Tag = ""
        Me.Label140.Text = "MMR1"
        Me.Label140.Top = 0!
        Me.Label140.Width = 0.2916667!
        '
        'Label141
        '
        Me.Label141.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.DataField = "HIB0"
        Me.Label141.Height = 0.2083333!
        Me.Label141.Left = 6.083333!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label141.Tag = ""
        Me.Label141.Text = "HIB0"
        Me.Label141.Top = 0!
        Me.Label141.Width = 0.2916667!
        '
        'Label142
        '
        Me.Label142.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label142.DataField = "HIB1"
        Me.Label142.Height = 0.2083333!
        Me.Label142.Left = 6.375!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label142.Tag = ""
        Me.Label142.Text = "HIB1"
        Me.Label142.Top = 0!
        Me.Label142.Width = 0.2916667!
        '
        'Label143
        '
        Me.Label143.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.DataField = "HEP0"
        Me.Label143.Height = 0.2083333!
        Me.Label143.Left = 6.666667!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label143.Tag = ""
        Me.Label143.Text = "HEP0"
        Me.Label143.Top = 0!
        Me.Label143.Width = 0.2916667!
        '
        'Label144
        '
        Me.Label144.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label144.DataField = "HEP1"
        Me.Label144.Height = 0.2083333!
        Me.Label144.Left = 6.958333!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label144.Tag = ""
        Me.Label144.Text = "HEP1"
        Me.Label144.Top = 0!
        Me.Label144.Width = 0.2916667!
        '
        'Label145
        '
        Me.Label145.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label145.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label145.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label145.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label145.DataField = "HEP2"
        Me.Label145.Height = 0.2083333!
        Me.Label145.Left = 7.25!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label145.Tag = ""
        Me.Label145.Text = "HEP2"
        Me.Label145.Top = 0!
        Me.Label145.Width = 0.2916667!
        '
        'Label146
        '
        Me.Label146.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label146.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label146.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label146.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label146.DataField = "HEP3"
        Me.Label146.Height = 0.2083333!
        Me.Label146.Left = 7.541667!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label146.Tag = ""
        Me.Label146.Text = "HEP3"
        Me.Label146.Top = 0!
        Me.Label146.Width = 0.2916667!
        '
        'Label147
        '
        Me.Label147.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label147.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label147.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label147.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label147.DataField = "Varicella0"
        Me.Label147.Height = 0.2083333!
        Me.Label147.Left = 7.833333!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label147.Tag = ""
        Me.Label147.Text = "Varicella0"
        Me.Label147.Top = 0!
        Me.Label147.Width = 0.2916667!
        '
        'Label148
        '
        Me.Label148.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.DataField = "Varicella1"
        Me.Label148.Height = 0.2083333!
        Me.Label148.Left = 8.125!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label148.Tag = ""
        Me.Label148.Text = "Varicella1"
        Me.Label148.Top = 0!
        Me.Label148.Width = 0.2916667!
        '
        'Label149
        '
        Me.Label149.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label149.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label149.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label149.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label149.DataField = "ExemptMedical"
        Me.Label149.Height = 0.2083333!
        Me.Label149.Left = 8.416666!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label149.Tag = ""
        Me.Label149.Text = "ExemptMedical"
        Me.Label149.Top = 0!
        Me.Label149.Width = 0.34375!
        '
        'Text150
        '
        Me.Text150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text150.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text150.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text150.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text150.DataField = "ExemptPersonalExemptionFormatted"
        Me.Text150.Height = 0.2083333!
        Me.Text150.Left = 8.729166!
        Me.Text150.Name = "Text150"
        Me.Text150.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text150.Tag = ""
        Me.Text150.Text = "=[ExemptPersonalExemptionFormatted]"
        Me.Text150.Top = 0!
        Me.Text150.Width = 0.3125!
        '
        'Text128
        '
        Me.Text128.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text128.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text128.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text128.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text128.DataField = "BirthDate"
        Me.Text128.Height = 0.2083333!
        Me.Text128.Left = 1.697917!
        Me.Text128.Name = "Text128"
        Me.Text128.OutputFormat = resources.GetString("Text128.OutputFormat")
        Me.Text128.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text128.Tag = ""
        Me.Text128.Text = "BirthDate"
        Me.Text128.Top = 0!
        Me.Text128.Width = 0.75!
        '
        'Text186
        '
        Me.Text186.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text186.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text186.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text186.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text186.DataField = "ExemptPersonalHealthCare"
        Me.Text186.Height = 0.2083333!
        Me.Text186.Left = 9.333334!
        Me.Text186.Name = "Text186"
        Me.Text186.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text186.Tag = ""
        Me.Text186.Text = "ExemptPersonalHealthCare"
        Me.Text186.Top = 0!
        Me.Text186.Width = 0.6145833!
        '
        'Text187
        '
        Me.Text187.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text187.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text187.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text187.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text187.DataField = "ExemptPersonalReligious"
        Me.Text187.Height = 0.2083333!
        Me.Text187.Left = 9.927084!
        Me.Text187.Name = "Text187"
        Me.Text187.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text187.Tag = ""
        Me.Text187.Text = "ExemptPersonalReligious"
        Me.Text187.Top = 0!
        Me.Text187.Width = 0.5!
        '
        'Text184
        '
        Me.Text184.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text184.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text184.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text184.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text184.DataField = "ExemptPersonal"
        Me.Text184.Height = 0.2083333!
        Me.Text184.Left = 9.041666!
        Me.Text184.Name = "Text184"
        Me.Text184.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text184.Tag = ""
        Me.Text184.Text = "ExemptPersonal"
        Me.Text184.Top = 0!
        Me.Text184.Width = 0.302083!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label177, Me.Label178})
        Me.PageFooter.Height = 2.135417!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label177
        '
        Me.Label177.Height = 1.969!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 0.08333349!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label177.Tag = ""
        Me.Label177.Text = resources.GetString("Label177.Text")
        Me.Label177.Top = 0!
        Me.Label177.Width = 10.33333!
        '
        'Label178
        '
        Me.Label178.Height = 0.1666667!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 0.08333349!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label178.Tag = ""
        Me.Label178.Text = "CDPH 8342 (Rev 9/14)"
        Me.Label178.Top = 1.96875!
        Me.Label178.Width = 1.333333!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.PrintAtBottom = True
        '
        'ghVaccinesCount
        '
        Me.ghVaccinesCount.Height = 0!
        Me.ghVaccinesCount.Name = "ghVaccinesCount"
        '
        'gfVaccinesCount
        '
        Me.gfVaccinesCount.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text151, Me.Text152, Me.Text153, Me.Text154, Me.Text155, Me.Text156, Me.Text157, Me.Text158, Me.Text159, Me.Text160, Me.Text161, Me.Text162, Me.Text163, Me.Text164, Me.Text165, Me.Text166, Me.Text167, Me.Text168, Me.Text169, Me.Text170, Me.Label171, Me.Box172, Me.Text188, Me.Text189, Me.Text190, Me.Line200, Me.Line249, Me.Line250, Me.Line251, Me.Line252, Me.Line253, Me.Line254, Me.Line255, Me.Line256, Me.Line257, Me.Line258, Me.Line259, Me.Line260, Me.Line261, Me.Line262, Me.Line263, Me.Line264, Me.Line265, Me.Line266, Me.Line267, Me.Line268, Me.Line269, Me.Line270, Me.Line271, Me.Line272, Me.Line273, Me.Line274, Me.Line275, Me.Line276, Me.Text335, Me.Text336, Me.Label339, Me.Label340, Me.Label341, Me.Label342, Me.Label343, Me.Label344, Me.Label345, Me.Label346, Me.Label347, Me.Label349, Me.Label350, Me.Label351, Me.Label352, Me.Label353, Me.Label354, Me.Label355, Me.Label356, Me.Label357, Me.Label358, Me.Label359, Me.Label360, Me.Label361, Me.Label362, Me.Label363, Me.Label364, Me.Label367})
        Me.gfVaccinesCount.Height = 0.442!
        Me.gfVaccinesCount.Name = "gfVaccinesCount"
        '
        'Text151
        '
        Me.Text151.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text151.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text151.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text151.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text151.DataField = "FollowUp"
        Me.Text151.Height = 0.2083333!
        Me.Text151.Left = 2.443!
        Me.Text151.Name = "Text151"
        Me.Text151.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text151.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text151.SummaryGroup = "ghVaccinesCount"
        Me.Text151.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text151.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text151.Tag = ""
        Me.Text151.Text = "=Count([FollowUp])"
        Me.Text151.Top = 0!
        Me.Text151.Width = 0.4270833!
        '
        'Text152
        '
        Me.Text152.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text152.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text152.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text152.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text152.DataField = "Polio0"
        Me.Text152.Height = 0.2083333!
        Me.Text152.Left = 2.870084!
        Me.Text152.Name = "Text152"
        Me.Text152.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text152.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text152.SummaryGroup = "ghVaccinesCount"
        Me.Text152.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text152.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text152.Tag = ""
        Me.Text152.Text = "=Count([Polio0])"
        Me.Text152.Top = 0!
        Me.Text152.Width = 0.2916667!
        '
        'Text153
        '
        Me.Text153.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text153.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text153.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text153.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text153.DataField = "Polio1"
        Me.Text153.Height = 0.2083333!
        Me.Text153.Left = 3.16175!
        Me.Text153.Name = "Text153"
        Me.Text153.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text153.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text153.SummaryGroup = "ghVaccinesCount"
        Me.Text153.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text153.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text153.Tag = ""
        Me.Text153.Text = "=Count([Polio1])"
        Me.Text153.Top = 0!
        Me.Text153.Width = 0.2916667!
        '
        'Text154
        '
        Me.Text154.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text154.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text154.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text154.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text154.DataField = "Polio2"
        Me.Text154.Height = 0.2083333!
        Me.Text154.Left = 3.453417!
        Me.Text154.Name = "Text154"
        Me.Text154.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text154.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text154.SummaryGroup = "ghVaccinesCount"
        Me.Text154.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text154.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text154.Tag = ""
        Me.Text154.Text = "=Count([Polio2])"
        Me.Text154.Top = 0!
        Me.Text154.Width = 0.2916667!
        '
        'Text155
        '
        Me.Text155.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text155.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text155.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text155.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text155.DataField = "Polio3"
        Me.Text155.Height = 0.2083333!
        Me.Text155.Left = 3.745084!
        Me.Text155.Name = "Text155"
        Me.Text155.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text155.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text155.SummaryGroup = "ghVaccinesCount"
        Me.Text155.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text155.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text155.Tag = ""
        Me.Text155.Text = "=Count([Polio3])"
        Me.Text155.Top = 0!
        Me.Text155.Width = 0.2916667!
        '
        'Text156
        '
        Me.Text156.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text156.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text156.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text156.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text156.DataField = "DTD0"
        Me.Text156.Height = 0.2083333!
        Me.Text156.Left = 4.036751!
        Me.Text156.Name = "Text156"
        Me.Text156.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text156.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text156.SummaryGroup = "ghVaccinesCount"
        Me.Text156.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text156.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text156.Tag = ""
        Me.Text156.Text = "=Count([DTD0])"
        Me.Text156.Top = 0!
        Me.Text156.Width = 0.2916667!
        '
        'Text157
        '
        Me.Text157.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text157.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text157.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text157.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text157.DataField = "DTD1"
        Me.Text157.Height = 0.2083333!
        Me.Text157.Left = 4.328417!
        Me.Text157.Name = "Text157"
        Me.Text157.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text157.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text157.SummaryGroup = "ghVaccinesCount"
        Me.Text157.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text157.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text157.Tag = ""
        Me.Text157.Text = "=Count([DTD1])"
        Me.Text157.Top = 0!
        Me.Text157.Width = 0.2916667!
        '
        'Text158
        '
        Me.Text158.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text158.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text158.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text158.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text158.DataField = "DTD2"
        Me.Text158.Height = 0.2083333!
        Me.Text158.Left = 4.620084!
        Me.Text158.Name = "Text158"
        Me.Text158.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text158.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text158.SummaryGroup = "ghVaccinesCount"
        Me.Text158.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text158.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text158.Tag = ""
        Me.Text158.Text = "=Count([DTD2])"
        Me.Text158.Top = 0!
        Me.Text158.Width = 0.2916667!
        '
        'Text159
        '
        Me.Text159.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text159.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text159.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text159.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text159.DataField = "DTD3"
        Me.Text159.Height = 0.2083333!
        Me.Text159.Left = 4.911751!
        Me.Text159.Name = "Text159"
        Me.Text159.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text159.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text159.SummaryGroup = "ghVaccinesCount"
        Me.Text159.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text159.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text159.Tag = ""
        Me.Text159.Text = "=Count([DTD3])"
        Me.Text159.Top = 0!
        Me.Text159.Width = 0.2916667!
        '
        'Text160
        '
        Me.Text160.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text160.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text160.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text160.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text160.DataField = "DTD4"
        Me.Text160.Height = 0.2083333!
        Me.Text160.Left = 5.203417!
        Me.Text160.Name = "Text160"
        Me.Text160.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text160.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text160.SummaryGroup = "ghVaccinesCount"
        Me.Text160.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text160.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text160.Tag = ""
        Me.Text160.Text = "=Count([DTD4])"
        Me.Text160.Top = 0!
        Me.Text160.Width = 0.2916667!
        '
        'Text161
        '
        Me.Text161.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text161.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text161.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text161.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text161.DataField = "MMR0"
        Me.Text161.Height = 0.2083333!
        Me.Text161.Left = 5.495084!
        Me.Text161.Name = "Text161"
        Me.Text161.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text161.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text161.SummaryGroup = "ghVaccinesCount"
        Me.Text161.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text161.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text161.Tag = ""
        Me.Text161.Text = "=Count([MMR0])"
        Me.Text161.Top = 0!
        Me.Text161.Width = 0.2916667!
        '
        'Text162
        '
        Me.Text162.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text162.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text162.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text162.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text162.DataField = "MMR1"
        Me.Text162.Height = 0.2083333!
        Me.Text162.Left = 5.786751!
        Me.Text162.Name = "Text162"
        Me.Text162.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text162.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text162.SummaryGroup = "ghVaccinesCount"
        Me.Text162.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text162.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text162.Tag = ""
        Me.Text162.Text = "=Count([MMR1])"
        Me.Text162.Top = 0!
        Me.Text162.Width = 0.2916667!
        '
        'Text163
        '
        Me.Text163.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text163.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text163.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text163.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text163.DataField = "HIB0"
        Me.Text163.Height = 0.2083333!
        Me.Text163.Left = 6.078417!
        Me.Text163.Name = "Text163"
        Me.Text163.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text163.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text163.SummaryGroup = "ghVaccinesCount"
        Me.Text163.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text163.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text163.Tag = ""
        Me.Text163.Text = "=Count([HIB0])"
        Me.Text163.Top = 0!
        Me.Text163.Width = 0.2916667!
        '
        'Text164
        '
        Me.Text164.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text164.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text164.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text164.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text164.DataField = "HIB1"
        Me.Text164.Height = 0.2083333!
        Me.Text164.Left = 6.370084!
        Me.Text164.Name = "Text164"
        Me.Text164.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text164.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text164.SummaryGroup = "ghVaccinesCount"
        Me.Text164.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text164.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text164.Tag = ""
        Me.Text164.Text = "=Count([HIB1])"
        Me.Text164.Top = 0!
        Me.Text164.Width = 0.2916667!
        '
        'Text165
        '
        Me.Text165.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text165.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text165.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text165.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text165.DataField = "HEP0"
        Me.Text165.Height = 0.2083333!
        Me.Text165.Left = 6.661751!
        Me.Text165.Name = "Text165"
        Me.Text165.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text165.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text165.SummaryGroup = "ghVaccinesCount"
        Me.Text165.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text165.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text165.Tag = ""
        Me.Text165.Text = "=Count([HEP0])"
        Me.Text165.Top = 0!
        Me.Text165.Width = 0.2916667!
        '
        'Text166
        '
        Me.Text166.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text166.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text166.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text166.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text166.DataField = "HEP1"
        Me.Text166.Height = 0.2083333!
        Me.Text166.Left = 6.953417!
        Me.Text166.Name = "Text166"
        Me.Text166.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text166.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
    End Sub
End Class
