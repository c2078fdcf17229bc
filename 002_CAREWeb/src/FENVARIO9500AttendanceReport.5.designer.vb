Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing

Partial Public Class FENVARIO9500AttendanceReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FENVARIO9500AttendanceReport))
        '
        'TextBox113
        '
        Me.TextBox113.Top = 3.681!
        Me.TextBox113.Width = 1.041667!
        '
        'TextBox114
        '
        Me.TextBox114.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox114.DataField = "SectionVIDepreciationOrUseAllowanceCurrent"
        Me.TextBox114.Height = 0.1670005!
        Me.TextBox114.Left = 8.258!
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.OutputFormat = resources.GetString("TextBox114.OutputFormat")
        Me.TextBox114.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox114.Tag = ""
        Me.TextBox114.Text = "SectionVIDepreciationOrUseAllowanceCurrent"
        Me.TextBox114.Top = 3.89!
        Me.TextBox114.Width = 1.041667!
        '
        'TextBox115
        '
        Me.TextBox115.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox115.DataField = "SectionVIIndirectCostsCurrent"
        Me.TextBox115.Height = 0.167!
        Me.TextBox115.Left = 8.258!
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.OutputFormat = resources.GetString("TextBox115.OutputFormat")
        Me.TextBox115.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox115.Tag = ""
        Me.TextBox115.Text = "SectionVIIndirectCostsCurrent"
        Me.TextBox115.Top = 4.162!
        Me.TextBox115.Width = 1.041667!
        '
        'TextBox116
        '
        Me.TextBox116.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox116.DataField = "SectionVINonreimbursableCapitalOutlayCurrent"
        Me.TextBox116.Height = 0.167!
        Me.TextBox116.Left = 8.258!
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.OutputFormat = resources.GetString("TextBox116.OutputFormat")
        Me.TextBox116.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox116.Tag = ""
        Me.TextBox116.Text = "SectionVINonreimbursableCapitalOutlayCurrent"
        Me.TextBox116.Top = 4.38!
        Me.TextBox116.Width = 1.041667!
        '
        'TextBox118
        '
        Me.TextBox118.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox118.DataField = "SectionVICertificatedSalariesTotal"
        Me.TextBox118.Height = 0.1869998!
        Me.TextBox118.Left = 9.522!
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.OutputFormat = resources.GetString("TextBox118.OutputFormat")
        Me.TextBox118.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox118.Tag = ""
        Me.TextBox118.Text = "=[txtSectionVICertificatedSalariesPrior]+[txtSectionVICertificatedSalariesCurren" &
    "t]"
        Me.TextBox118.Top = 2.4!
        Me.TextBox118.Width = 1.041667!
        '
        'TextBox119
        '
        Me.TextBox119.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox119.DataField = "SectionVIClassifiedSalariesTotal"
        Me.TextBox119.Height = 0.1640003!
        Me.TextBox119.Left = 9.521999!
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.OutputFormat = resources.GetString("TextBox119.OutputFormat")
        Me.TextBox119.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox119.Tag = ""
        Me.TextBox119.Text = "=[txtSectionVIClassifiedSalariesPrior]+[txtSectionVIClassifiedSalariesCurrent]"
        Me.TextBox119.Top = 2.681!
        Me.TextBox119.Width = 1.041667!
        '
        'TextBox120
        '
        Me.TextBox120.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox120.DataField = "SectionVIEmployeeBenefitsTotal"
        Me.TextBox120.Height = 0.1769998!
        Me.TextBox120.Left = 9.521999!
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.OutputFormat = resources.GetString("TextBox120.OutputFormat")
        Me.TextBox120.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox120.Tag = ""
        Me.TextBox120.Text = "=[txtSectionVIEmployeeBenefitsPrior]+[txtSectionVIEmployeeBenefitsCurrent]"
        Me.TextBox120.Top = 2.942!
        Me.TextBox120.Width = 1.041667!
        '
        'TextBox121
        '
        Me.TextBox121.DataField = "SectionVIBooksAndSuppliesTotal"
        Me.TextBox121.Height = 0.154!
        Me.TextBox121.Left = 9.521999!
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.OutputFormat = resources.GetString("TextBox121.OutputFormat")
        Me.TextBox121.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox121.Tag = ""
        Me.TextBox121.Text = "=[txtSectionVIBooksAndSuppliesPrior]+[txtSectionVIBooksAndSuppliesCurrent]"
        Me.TextBox121.Top = 3.235!
        Me.TextBox121.Width = 1.041667!
        '
        'TextBox122
        '
        Me.TextBox122.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox122.DataField = "SectionVIServicesAndOtherOperatingExpensesTotal"
        Me.TextBox122.Height = 0.1750004!
        Me.TextBox122.Left = 9.521999!
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.OutputFormat = resources.GetString("TextBox122.OutputFormat")
        Me.TextBox122.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox122.Tag = ""
        Me.TextBox122.Text = "=[txtSectionVIServicesAndOtherOperatingExpensesPrior]+[txtSectionVIServicesAndOth" &
    "erOperatingExpensesCurrent]"
        Me.TextBox122.Top = 3.422!
        Me.TextBox122.Width = 1.041667!
        '
        'TextBox123
        '
        Me.TextBox123.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox123.DataField = "SectionVIEquipmentCapitalOutlayTotal"
        Me.TextBox123.Height = 0.167!
        Me.TextBox123.Left = 9.521999!
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.OutputFormat = resources.GetString("TextBox123.OutputFormat")
        Me.TextBox123.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox123.Tag = ""
        Me.TextBox123.Text = "=[txtSectionVIEquipmentCapitalOutlayPrior]+[txtSectionVIEquipmentCapitalOutlayCur" &
    "rent]"
        Me.TextBox123.Top = 3.639!
        Me.TextBox123.Width = 1.041667!
        '
        'TextBox124
        '
        Me.TextBox124.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox124.DataField = "SectionVIDepreciationOrUseAllowanceTotal"
        Me.TextBox124.Height = 0.1650004!
        Me.TextBox124.Left = 9.521999!
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.OutputFormat = resources.GetString("TextBox124.OutputFormat")
        Me.TextBox124.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox124.Tag = ""
        Me.TextBox124.Text = "=[txtSectionVIDepreciationOrUseAllowancePrior]+[txtSectionVIDepreciationOrUseAllo" &
    "wanceCurrent]"
        Me.TextBox124.Top = 3.848!
        Me.TextBox124.Width = 1.041667!
        '
        'TextBox125
        '
        Me.TextBox125.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox125.DataField = "SectionVIIndirectCostsTotal"
        Me.TextBox125.Height = 0.167!
        Me.TextBox125.Left = 9.521999!
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.OutputFormat = resources.GetString("TextBox125.OutputFormat")
        Me.TextBox125.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox125.Tag = ""
        Me.TextBox125.Text = "=[txtSectionVIIndirectCostsPrior]+[txtSectionVIIndirectCostsCurrent]"
        Me.TextBox125.Top = 4.162!
        Me.TextBox125.Width = 1.041667!
        '
        'TextBox126
        '
        Me.TextBox126.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox126.DataField = "SectionVINonreimbursableCapitalOutlayTotal"
        Me.TextBox126.Height = 0.167!
        Me.TextBox126.Left = 9.521999!
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.OutputFormat = resources.GetString("TextBox126.OutputFormat")
        Me.TextBox126.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox126.Tag = ""
        Me.TextBox126.Text = "=[txtSectionVINonreimbursableCapitalOutlayPrior]+[txtSectionVINonreimbursableCapi" &
    "talOutlayCurrent]"
        Me.TextBox126.Top = 4.338!
        Me.TextBox126.Width = 1.041667!
        '
        'Line58
        '
        Me.Line58.Height = 0.0!
        Me.Line58.Left = 0.0!
        Me.Line58.LineWeight = 0.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Tag = ""
        Me.Line58.Top = 1.117!
        Me.Line58.Width = 10.626!
        Me.Line58.X1 = 0.0!
        Me.Line58.X2 = 10.626!
        Me.Line58.Y1 = 1.117!
        Me.Line58.Y2 = 1.117!
        '
        'Line53
        '
        Me.Line53.Height = 0.0!
        Me.Line53.Left = 0.012!
        Me.Line53.LineWeight = 0.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 4.078!
        Me.Line53.Width = 10.614!
        Me.Line53.X1 = 0.012!
        Me.Line53.X2 = 10.626!
        Me.Line53.Y1 = 4.078!
        Me.Line53.Y2 = 4.078!
        '
        'Line54
        '
        Me.Line54.Height = 0.0!
        Me.Line54.Left = 0.012!
        Me.Line54.LineWeight = 0.0!
        Me.Line54.Name = "Line54"
        Me.Line54.Tag = ""
        Me.Line54.Top = 4.328!
        Me.Line54.Width = 10.614!
        Me.Line54.X1 = 0.012!
        Me.Line54.X2 = 10.626!
        Me.Line54.Y1 = 4.328!
        Me.Line54.Y2 = 4.328!
        '
        'Line56
        '
        Me.Line56.Height = 0.0!
        Me.Line56.Left = 0.012!
        Me.Line56.LineWeight = 0.0!
        Me.Line56.Name = "Line56"
        Me.Line56.Tag = ""
        Me.Line56.Top = 4.587!
        Me.Line56.Width = 10.614!
        Me.Line56.X1 = 0.012!
        Me.Line56.X2 = 10.626!
        Me.Line56.Y1 = 4.587!
        Me.Line56.Y2 = 4.587!
        '
        'Line48
        '
        Me.Line48.Height = 0.0003609657!
        Me.Line48.Left = 0.012!
        Me.Line48.LineWeight = 0.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Tag = ""
        Me.Line48.Top = 3.161!
        Me.Line48.Width = 10.614!
        Me.Line48.X1 = 0.012!
        Me.Line48.X2 = 10.626!
        Me.Line48.Y1 = 3.161!
        Me.Line48.Y2 = 3.161361!
        '
        'Line49
        '
        Me.Line49.Height = 0.0003609657!
        Me.Line49.Left = 0.012!
        Me.Line49.LineWeight = 0.0!
        Me.Line49.Name = "Line49"
        Me.Line49.Tag = ""
        Me.Line49.Top = 3.412!
        Me.Line49.Width = 10.614!
        Me.Line49.X1 = 0.012!
        Me.Line49.X2 = 10.626!
        Me.Line49.Y1 = 3.412!
        Me.Line49.Y2 = 3.412361!
        '
        'Line52
        '
        Me.Line52.Height = 0.0!
        Me.Line52.Left = 0.012!
        Me.Line52.LineWeight = 0.0!
        Me.Line52.Name = "Line52"
        Me.Line52.Tag = ""
        Me.Line52.Top = 3.641!
        Me.Line52.Width = 10.614!
        Me.Line52.X1 = 0.012!
        Me.Line52.X2 = 10.626!
        Me.Line52.Y1 = 3.641!
        Me.Line52.Y2 = 3.641!
        '
        'Line51
        '
        Me.Line51.Height = 0.0!
        Me.Line51.Left = 0.012!
        Me.Line51.LineWeight = 0.0!
        Me.Line51.Name = "Line51"
        Me.Line51.Tag = ""
        Me.Line51.Top = 3.858!
        Me.Line51.Width = 10.614!
        Me.Line51.X1 = 0.012!
        Me.Line51.X2 = 10.626!
        Me.Line51.Y1 = 3.858!
        Me.Line51.Y2 = 3.858!
        '
        'Line47
        '
        Me.Line47.Height = 0.0003609657!
        Me.Line47.Left = 0.012!
        Me.Line47.LineWeight = 0.0!
        Me.Line47.Name = "Line47"
        Me.Line47.Tag = ""
        Me.Line47.Top = 2.94!
        Me.Line47.Width = 10.614!
        Me.Line47.X1 = 0.012!
        Me.Line47.X2 = 10.626!
        Me.Line47.Y1 = 2.94!
        Me.Line47.Y2 = 2.940361!
        '
        'Line46
        '
        Me.Line46.Height = 0.0003609657!
        Me.Line46.Left = 0.012!
        Me.Line46.LineWeight = 0.0!
        Me.Line46.Name = "Line46"
        Me.Line46.Tag = ""
        Me.Line46.Top = 2.651!
        Me.Line46.Width = 10.614!
        Me.Line46.X1 = 0.012!
        Me.Line46.X2 = 10.626!
        Me.Line46.Y1 = 2.651!
        Me.Line46.Y2 = 2.651361!
        '
        'Line44
        '
        Me.Line44.Height = 0.0003335476!
        Me.Line44.Left = 0.0!
        Me.Line44.LineWeight = 0.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 0.7656664!
        Me.Line44.Width = 10.626!
        Me.Line44.X1 = 0.0!
        Me.Line44.X2 = 10.626!
        Me.Line44.Y1 = 0.766!
        Me.Line44.Y2 = 0.7656664!
        '
        'Line70
        '
        Me.Line70.Height = 0.0!
        Me.Line70.Left = 0.0!
        Me.Line70.LineWeight = 0.0!
        Me.Line70.Name = "Line70"
        Me.Line70.Tag = ""
        Me.Line70.Top = 1.378!
        Me.Line70.Width = 10.626!
        Me.Line70.X1 = 0.0!
        Me.Line70.X2 = 10.626!
        Me.Line70.Y1 = 1.378!
        Me.Line70.Y2 = 1.378!
        '
        'Shape17
        '
        Me.Shape17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape17.Height = 1.1!
        Me.Shape17.Left = 0.01!
        Me.Shape17.Name = "Shape17"
        Me.Shape17.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape17.Tag = ""
        Me.Shape17.Top = 0.5260002!
        Me.Shape17.Width = 10.624!
        '
        'Label7
        '
        Me.Label7.Height = 0.463917!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.567!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Cumulative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Prior Period"
        Me.Label7.Top = 1.936!
        Me.Label7.Width = 1.416!
        '
        'Label8
        '
        Me.Label8.Height = 0.463917!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 9.386!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Cumulative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fiscal Year"
        Me.Label8.Top = 1.936!
        Me.Label8.Width = 1.207001!
        '
        'Label12
        '
        Me.Label12.Height = 0.463917!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 8.02!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label12.Tag = ""
        Me.Label12.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Current Period"
        Me.Label12.Top = 1.936!
        Me.Label12.Width = 1.366!
        '
        'Section3Through6Header
        '
        Me.Section3Through6Header.DataField = ""
        Me.Section3Through6Header.Height = 0.0!
        Me.Section3Through6Header.Name = "Section3Through6Header"
        '
        'Section8Footer
        '
        Me.Section8Footer.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape8, Me.Shape5, Me.Label30, Me.Shape6, Me.Shape7, Me.TextBox47, Me.Label74, Me.Label29, Me.Label25, Me.Label33, Me.TextBox21, Me.TextBox14, Me.TextBox12, Me.TextBox13, Me.Label32, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label40, Me.Label41, Me.Label55, Me.Label121, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.Line65, Me.TextBox82, Me.Line18, Me.Line40, Me.Line64, Me.Line11, Me.Line9, Me.Line10, Me.Line5, Me.Line8, Me.Line6, Me.Line61, Me.Shape11})
        Me.Section8Footer.Height = 3.572917!
        Me.Section8Footer.Name = "Section8Footer"
        Me.Section8Footer.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Shape8
        '
        Me.Shape8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Height = 2.916!
        Me.Shape8.Left = 0.012!
        Me.Shape8.Name = "Shape8"
        Me.Shape8.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape8.Tag = ""
        Me.Shape8.Top = 0.526!
        Me.Shape8.Width = 10.614!
        '
        'Shape5
        '
        Me.Shape5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Height = 3.442!
        Me.Shape5.Left = 9.361!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape5.Tag = ""
        Me.Shape5.Top = 0.0!
        Me.Shape5.Width = 1.265!
        '
        'Label30
        '
        Me.Label30.Height = 0.463917!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 9.388!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Cumulative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fiscal Year"
        Me.Label30.Top = 0.062!
        Me.Label30.Width = 1.207001!
        '
        'Shape6
        '
        Me.Shape6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Height = 3.442!
        Me.Shape6.Left = 8.002001!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape6.Tag = ""
        Me.Shape6.Top = 0.0!
        Me.Shape6.Width = 1.359!
        '
        'Shape7
        '
        Me.Shape7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Height = 3.442!
        Me.Shape7.Left = 6.569!
        Me.Shape7.Name = "Shape7"
        Me.Shape7.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape7.Tag = ""
        Me.Shape7.Top = 0.0!
        Me.Shape7.Width = 1.422!
        '
        'TextBox47
        '
        Me.TextBox47.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox47.DataField = "SectionIIIFamilyFeesForNoncertifiedChildrenCurrent"
        Me.TextBox47.Height = 0.167!
        Me.TextBox47.Left = 8.043!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.OutputFormat = resources.GetString("TextBox47.OutputFormat")
        Me.TextBox47.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox47.Tag = ""
        Me.TextBox47.Text = "SectionIIIFamilyFeesForNoncertifiedChildrenCurrent"
        Me.TextBox47.Top = 2.369!
        Me.TextBox47.Width = 1.207667!
        '
        'Label74
        '
        Me.Label74.Height = 0.208!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.031!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char" &
    "-set: 0"
        Me.Label74.Tag = ""
        Me.Label74.Text = "Child Nutrition Programs"
        Me.Label74.Top = 0.526!
        Me.Label74.Width = 3.155667!
        '
        'Label29
        '
        Me.Label29.Height = 0.463917!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 8.022!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label29.Tag = ""
        Me.Label29.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Current Period"
        Me.Label29.Top = 0.062!
        Me.Label29.Width = 1.366!
        '
        'Label25
        '
        Me.Label25.Height = 0.463917!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 6.569!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Cumulative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Prior Period"
        Me.Label25.Top = 0.062!
        Me.Label25.Width = 1.416!
        '
        'Label33
        '
        Me.Label33.Height = 0.1780001!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.052!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char" &
    "-set: 0"
        Me.Label33.Tag = ""
        Me.Label33.Text = "County Maintenance of Effort (EC Section 8279) "
        Me.Label33.Top = 0.837!
        Me.Label33.Width = 3.207751!
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "SectionIIIRestrictedIncomeOtherDescription"
        Me.TextBox21.Height = 0.198!
        Me.TextBox21.Left = 0.448!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; white-sp" &
    "ace: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = "SectionIIIRestrictedIncomeOtherDescription"
        Me.TextBox21.Top = 1.047!
        Me.TextBox21.Width = 5.290958!
        '
        'TextBox14
        '
        Me.TextBox14.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox14.DataField = "SectionIIIChildNutritionProgramsTotal"
        Me.TextBox14.Height = 0.208!
        Me.TextBox14.Left = 9.553!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-ch" &
    "ar-set: 0"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "=[txtSectionIIIChildNutritionProgramsPrior]+[txtSectionIIIChildNutritionPrograms" &
    "Current]"
        Me.TextBox14.Top = 0.526!
        Me.TextBox14.Width = 1.041667!
        '
        'TextBox12
        '
        Me.TextBox12.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox12.DataField = "SectionIIIChildNutritionProgramsPrior"
        Me.TextBox12.Height = 0.208!
        Me.TextBox12.Left = 6.812!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-ch" &
    "ar-set: 0"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "SectionIIIChildNutritionProgramsPrior"
        Me.TextBox12.Top = 0.526!
        Me.TextBox12.Width = 1.041667!
        '
        'TextBox13
        '
        Me.TextBox13.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox13.DataField = "SectionIIIChildNutritionProgramsCurrent"
        Me.TextBox13.Height = 0.208!
        Me.TextBox13.Left = 8.179001!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "SectionIIIChildNutritionProgramsCurrent"
        Me.TextBox13.Top = 0.526!
        Me.TextBox13.Width = 1.041667!
        '
        'Label32
        '
        Me.Label32.Height = 0.2708333!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.119!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Revenue"
        Me.Label32.Top = 0.12!
        Me.Label32.Width = 6.356!
        '
        'Label34
        '
        Me.Label34.Height = 0.219!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.05199999!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Other:"
        Me.Label34.Top = 1.047!
        Me.Label34.Width = 0.396!
        '
        'Label35
        '
        Me.Label35.Height = 0.1354167!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.052!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Subtotal"
        Me.Label35.Top = 1.318!
        Me.Label35.Width = 1.291667!
        '
        'Label36
        '
        Me.Label36.Height = 0.177!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.052!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Transfer From Reserve"
        Me.Label36.Top = 1.567!
        Me.Label36.Width = 4.134834!
        '
        'Label37
        '
        Me.Label37.Height = 0.1666667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.052!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Family Fees for Certified Children"
        Me.Label37.Top = 1.806!
        Me.Label37.Width = 3.572334!
        '
        'Label38
        '
        Me.Label38.Height = 0.1666667!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.052!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label38.Tag = ""
        Me.Label38.Text = "Interest Earned on Child Development Apportionment Payments"
        Me.Label38.Top = 2.057!
        Me.Label38.Width = 5.822!
        '
        'Label40
        '
        Me.Label40.Height = 0.168!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.031!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Unrestricted Income: Fees for Non-Certified Children"
        Me.Label40.Top = 2.369!
        Me.Label40.Width = 3.76!
        '
        'Label41
        '
        Me.Label41.Height = 0.254!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.052!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Unrestricted Income: Head Start"
        Me.Label41.Top = 2.691!
        Me.Label41.Width = 2.53!
        '
        'Label55
        '
        Me.Label55.Height = 0.1666667!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.052!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label55.Tag = ""
        Me.Label55.Text = "Total Revenue"
        Me.Label55.Top = 3.191!
        Me.Label55.Width = 4.625!
        '
        'Label121
        '
        Me.Label121.Height = 0.198!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 0.052!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label121.Tag = ""
        Me.Label121.Text = "Unrestricted Income Other"
        Me.Label121.Top = 2.921!
        Me.Label121.Width = 1.8!
        '
        'TextBox15
        '
        Me.TextBox15.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox15.DataField = "SectionIIICountyMaintenanceOfEffortPrior"
        Me.TextBox15.Height = 0.178!
        Me.TextBox15.Left = 6.812!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-ch" &
    "ar-set: 0"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "SectionIIICountyMaintenanceOfEffortPrior"
        Me.TextBox15.Top = 0.837!
        Me.TextBox15.Width = 1.041667!
        '
        'TextBox16
        '
        Me.TextBox16.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox16.DataField = "SectionIIICountyMaintenanceOfEffortCurrent"
        Me.TextBox16.Height = 0.178!
        Me.TextBox16.Left = 8.179!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-ch" &
    "ar-set: 0"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "SectionIIICountyMaintenanceOfEffortCurrent"
        Me.TextBox16.Top = 0.837!
        Me.TextBox16.Width = 1.041667!
        '
        'TextBox17
        '
        Me.TextBox17.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox17.DataField = "SectionIIICountyMaintenanceOfEffortTotal"
        Me.TextBox17.Height = 0.178!
        Me.TextBox17.Left = 9.553!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-ch" &
    "ar-set: 0"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "=[txtSectionIIICountyMaintenanceOfEffortPrior]+[txtSectionIIICountyMaintenanceOfE" &
    "ffortCurrent]"
        Me.TextBox17.Top = 0.837!
        Me.TextBox17.Width = 1.041667!
        '
        'TextBox18
        '
        Me.TextBox18.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox18.DataField = "SectionIIIRestrictedIncomeOtherPrior"
        Me.TextBox18.Height = 0.198!
        Me.TextBox18.Left = 6.812!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-ch" &
    "ar-set: 0"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "SectionIIIRestrictedIncomeOtherPrior"
        Me.TextBox18.Top = 1.047!
        Me.TextBox18.Width = 1.041667!
        '
        'TextBox19
        '
        Me.TextBox19.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox19.DataField = "SectionIIIRestrictedIncomeOtherCurrent"
        Me.TextBox19.Height = 0.198!
        Me.TextBox19.Left = 8.179!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-ch" &
    "ar-set: 0"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "SectionIIIRestrictedIncomeOtherCurrent"
        Me.TextBox19.Top = 1.047!
        Me.TextBox19.Width = 1.041667!
        '
        'TextBox20
        '
        Me.TextBox20.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox20.DataField = "SectionIIIRestrictedIncomeOtherTotal"
        Me.TextBox20.Height = 0.198!
        Me.TextBox20.Left = 9.553!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = resources.GetString("TextBox20.OutputFormat")
        Me.TextBox20.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-ch" &
    "ar-set: 0"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "=[txtSectionIIIRestrictedIncomeOtherPrior]+[txtSectionIIIRestrictedIncomeOtherCur" &
    "rent]"
        Me.TextBox20.Top = 1.047!
        Me.TextBox20.Width = 1.041667!
        '
        'TextBox22
        '
        Me.TextBox22.DataField = "SectionIIIRestrictedIncomeSubtotalPrior"
        Me.TextBox22.Height = 0.1350001!
        Me.TextBox22.Left = 6.812!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.OutputFormat = resources.GetString("TextBox22.OutputFormat")
        Me.TextBox22.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-cha" &
    "r-set: 0"
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "=[txtSectionIIIChildNutritionProgramsPrior]+[txtSectionIIICountyMaintenanceOfEffo" &
    "rtPrior]+[txtSectionIIIRestrictedIncomeOtherPrior]"
        Me.TextBox22.Top = 1.318!
        Me.TextBox22.Width = 1.042!
        '
        'TextBox23
        '
        Me.TextBox23.DataField = "SectionIIIRestrictedIncomeSubtotalCurrent"
        Me.TextBox23.Height = 0.1350001!
        Me.TextBox23.Left = 8.179!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.OutputFormat = resources.GetString("TextBox23.OutputFormat")
        Me.TextBox23.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-cha" &
    "r-set: 0"
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "=[txtSectionIIIChildNutritionProgramsCurrent]+[txtSectionIIICountyMaintenanceOfEf" &
    "fortCurrent]+[txtSectionIIIRestrictedIncomeOtherCurrent]"
        Me.TextBox23.Top = 1.318!
        Me.TextBox23.Width = 1.042!
        '
        'TextBox24
        '
        Me.TextBox24.DataField = "SectionIIIRestrictedIncomeSubtotalTotal"
        Me.TextBox24.Height = 0.1350001!
        Me.TextBox24.Left = 9.553!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.OutputFormat = resources.GetString("TextBox24.OutputFormat")
        Me.TextBox24.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-cha" &
    "r-set: 0"
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "=[txtSectionIIIRestrictedIncomeSubtotalPrior]+[txtSectionIIIRestrictedIncomeSubto" &
    "talCurrent]"
        Me.TextBox24.Top = 1.318!
        Me.TextBox24.Width = 1.042!
        '
        'TextBox25
        '
        Me.TextBox25.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox25.DataField = "SectionIIITransferFromReservePrior"
        Me.TextBox25.Height = 0.177!
        Me.TextBox25.Left = 6.812!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.OutputFormat = resources.GetString("TextBox25.OutputFormat")
        Me.TextBox25.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-ch" &
    "ar-set: 0"
        Me.TextBox25.Tag = ""
        Me.TextBox25.Text = "SectionIIITransferFromReservePrior"
        Me.TextBox25.Top = 1.567!
        Me.TextBox25.Width = 1.041667!
        '
        'TextBox26
        '
        Me.TextBox26.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox26.DataField = "SectionIIIFamilyFeesForCertifiedChildrenPrior"
        Me.TextBox26.Height = 0.167!
        Me.TextBox26.Left = 6.812!
        Me.TextBox26.Name = "TextBox26"

    End Sub

End Class
