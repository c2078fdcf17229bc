Partial Public Class FENVARIO8501Report
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FENVARIO8501Report))
        Me.Label48.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label48.Tag = ""
        Me.Label48.Text = "6100/6200 Other Approved Capital Outlay"
        Me.Label48.Top = 2.112!
        Me.Label48.Width = 4.208333!
        Me.Label49.Height = 0.1879998!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.04300001!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label49.Tag = ""
        Me.Label49.Text = "6400 New Equipment (program-related)"
        Me.Label49.Top = 2.36!
        Me.Label49.Width = 4.208333!
        Me.Label50.Height = 0.1769998!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.04300001!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label50.Tag = ""
        Me.Label50.Text = "6500 Equipment Replacement (program-related)"
        Me.Label50.Top = 2.632!
        Me.Label50.Width = 4.208333!
        Me.Label52.Height = 0.1769998!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.04300001!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Depreciation or Use Allowance"
        Me.Label52.Top = 2.85!
        Me.Label52.Width = 4.208333!
        Me.Label53.Height = 0.188!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.052!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Start-Up Expenses (service level exemption)"
        Me.Label53.Top = 3.1!
        Me.Label53.Width = 2.375!
        Me.Label54.Height = 0.1769998!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.052!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Indirect Costs  (include in Administrative Cost)"
        Me.Label54.Top = 3.621!
        Me.Label54.Width = 4.302!
        Me.Label56.Height = 0.1666667!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = -9.313226E-10!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label56.Tag = ""
        Me.Label56.Text = "Total Reimbursable Expenses"
        Me.Label56.Top = 4.12!
        Me.Label56.Width = 3.38!
        '
        'Shape10
        '
        Me.Shape10.BackColor = System.Drawing.Color.White
        Me.Shape10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape10.Height = 0.125!
        Me.Shape10.Left = 0.11!
        Me.Shape10.Name = "Shape10"
        Me.Shape10.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape10.Tag = ""
        Me.Shape10.Top = 5.777!
        Me.Shape10.Width = 0.125!
        '
        'TextBox32
        '
        Me.TextBox32.DataField = "SectionIVTotalReimbursableExpensesPrior"
        Me.TextBox32.Height = 0.1666667!
        Me.TextBox32.Left = 3.584!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.OutputFormat = resources.GetString("TextBox32.OutputFormat")
        Me.TextBox32.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox32.Tag = ""
        Me.TextBox32.Text = resources.GetString("TextBox32.Text")
        Me.TextBox32.Top = 4.12!
        Me.TextBox32.Width = 1.349333!
        '
        'TextBox33
        '
        Me.TextBox33.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox33.DataField = "SectionIVCertificatedSalariesPrior"
        Me.TextBox33.Height = 0.167!
        Me.TextBox33.Left = 3.584!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.OutputFormat = resources.GetString("TextBox33.OutputFormat")
        Me.TextBox33.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox33.Tag = ""
        Me.TextBox33.Text = "SectionIVCertificatedSalariesPrior"
        Me.TextBox33.Top = 0.891!
        Me.TextBox33.Width = 1.329667!
        '
        'TextBox34
        '
        Me.TextBox34.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox34.DataField = "SectionIVClassifiedSalariesPrior"
        Me.TextBox34.Height = 0.166!
        Me.TextBox34.Left = 3.584!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.OutputFormat = resources.GetString("TextBox34.OutputFormat")
        Me.TextBox34.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox34.Tag = ""
        Me.TextBox34.Text = "SectionIVClassifiedSalariesPrior"
        Me.TextBox34.Top = 1.1!
        Me.TextBox34.Width = 1.329667!
        '
        'TextBox35
        '
        Me.TextBox35.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox35.DataField = "SectionIVEmployeeBenefitsPrior"
        Me.TextBox35.Height = 0.1669998!
        Me.TextBox35.Left = 3.584!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.OutputFormat = resources.GetString("TextBox35.OutputFormat")
        Me.TextBox35.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox35.Tag = ""
        Me.TextBox35.Text = "SectionIVEmployeeBenefitsPrior"
        Me.TextBox35.Top = 1.392!
        Me.TextBox35.Width = 1.329667!
        '
        'TextBox36
        '
        Me.TextBox36.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox36.DataField = "SectionIVBooksAndSuppliesPrior"
        Me.TextBox36.Height = 0.239!
        Me.TextBox36.Left = 3.584!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.OutputFormat = resources.GetString("TextBox36.OutputFormat")
        Me.TextBox36.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox36.Tag = ""
        Me.TextBox36.Text = "SectionIVBooksAndSuppliesPrior"
        Me.TextBox36.Top = 1.602!
        Me.TextBox36.Width = 1.329667!
        '
        'TextBox37
        '
        Me.TextBox37.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox37.DataField = "SectionIVServicesAndOtherOperatingExpensesPrior"
        Me.TextBox37.Height = 0.1660001!
        Me.TextBox37.Left = 3.584!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.OutputFormat = resources.GetString("TextBox37.OutputFormat")
        Me.TextBox37.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox37.Tag = ""
        Me.TextBox37.Text = "SectionIVServicesAndOtherOperatingExpensesPrior"
        Me.TextBox37.Top = 1.871!
        Me.TextBox37.Width = 1.329667!
        '
        'TextBox38
        '
        Me.TextBox38.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox38.DataField = "SectionIVOtherApprovedCapitalOutlayPrior"
        Me.TextBox38.Height = 0.1660001!
        Me.TextBox38.Left = 3.584!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.OutputFormat = resources.GetString("TextBox38.OutputFormat")
        Me.TextBox38.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox38.Tag = ""
        Me.TextBox38.Text = "SectionIVOtherApprovedCapitalOutlayPrior"
        Me.TextBox38.Top = 2.112!
        Me.TextBox38.Width = 1.329667!
        '
        'TextBox39
        '
        Me.TextBox39.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox39.DataField = "SectionIVNewEquipmentPrior"
        Me.TextBox39.Height = 0.1879998!
        Me.TextBox39.Left = 3.584!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.OutputFormat = resources.GetString("TextBox39.OutputFormat")
        Me.TextBox39.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox39.Tag = ""
        Me.TextBox39.Text = "SectionIVNewEquipmentPrior"
        Me.TextBox39.Top = 2.36!
        Me.TextBox39.Width = 1.329667!
        '
        'TextBox40
        '
        Me.TextBox40.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox40.DataField = "SectionIVEquipmentReplacementPrior"
        Me.TextBox40.Height = 0.1769998!
        Me.TextBox40.Left = 3.584!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.OutputFormat = resources.GetString("TextBox40.OutputFormat")
        Me.TextBox40.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox40.Tag = ""
        Me.TextBox40.Text = "SectionIVEquipmentReplacementPrior"
        Me.TextBox40.Top = 2.632!
        Me.TextBox40.Width = 1.329667!
        '
        'TextBox41
        '
        Me.TextBox41.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox41.DataField = "SectionIVDepreciationOrUseAllowancePrior"
        Me.TextBox41.Height = 0.1769998!
        Me.TextBox41.Left = 3.584!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.OutputFormat = resources.GetString("TextBox41.OutputFormat")
        Me.TextBox41.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox41.Tag = ""
        Me.TextBox41.Text = "SectionIVDepreciationOrUseAllowancePrior"
        Me.TextBox41.Top = 2.85!
        Me.TextBox41.Width = 1.329667!
        '
        'TextBox42
        '
        Me.TextBox42.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox42.DataField = "SectionIVStartUpExpensesPrior"
        Me.TextBox42.Height = 0.188!
        Me.TextBox42.Left = 3.584!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.OutputFormat = resources.GetString("TextBox42.OutputFormat")
        Me.TextBox42.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox42.Tag = ""
        Me.TextBox42.Text = "SectionIVStartUpExpensesPrior"
        Me.TextBox42.Top = 3.1!
        Me.TextBox42.Width = 1.329667!
        '
        'TextBox43
        '
        Me.TextBox43.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox43.DataField = "SectionIVIndirectCostsPrior"
        Me.TextBox43.Height = 0.1769998!
        Me.TextBox43.Left = 3.584!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.OutputFormat = resources.GetString("TextBox43.OutputFormat")
        Me.TextBox43.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox43.Tag = ""
        Me.TextBox43.Text = "SectionIVIndirectCostsPrior"
        Me.TextBox43.Top = 3.621!
        Me.TextBox43.Width = 1.329667!
        '
        'TextBox51
        '
        Me.TextBox51.DataField = "SectionIVTotalReimbursableExpensesCurrent"
        Me.TextBox51.Height = 0.1666667!
        Me.TextBox51.Left = 5.03!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.OutputFormat = resources.GetString("TextBox51.OutputFormat")
        Me.TextBox51.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox51.Tag = ""
        Me.TextBox51.Text = resources.GetString("TextBox51.Text")
        Me.TextBox51.Top = 4.12!
        Me.TextBox51.Width = 1.161332!
        '
        'TextBox52
        '
        Me.TextBox52.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox52.DataField = "SectionIVCertificatedSalariesCurrent"
        Me.TextBox52.Height = 0.167!
        Me.TextBox52.Left = 5.03!
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.OutputFormat = resources.GetString("TextBox52.OutputFormat")
        Me.TextBox52.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox52.Tag = ""
        Me.TextBox52.Text = "SectionIVCertificatedSalariesCurrent"
        Me.TextBox52.Top = 0.891!
        Me.TextBox52.Width = 1.229667!
        '
        'TextBox53
        '
        Me.TextBox53.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox53.DataField = "SectionIVClassifiedSalariesCurrent"
        Me.TextBox53.Height = 0.166!
        Me.TextBox53.Left = 5.03!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.OutputFormat = resources.GetString("TextBox53.OutputFormat")
        Me.TextBox53.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox53.Tag = ""
        Me.TextBox53.Text = "SectionIVClassifiedSalariesCurrent"
        Me.TextBox53.Top = 1.1!
        Me.TextBox53.Width = 1.229667!
        '
        'TextBox54
        '
        Me.TextBox54.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox54.DataField = "SectionIVEmployeeBenefitsCurrent"
        Me.TextBox54.Height = 0.1669998!
        Me.TextBox54.Left = 5.03!
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.OutputFormat = resources.GetString("TextBox54.OutputFormat")
        Me.TextBox54.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox54.Tag = ""
        Me.TextBox54.Text = "SectionIVEmployeeBenefitsCurrent"
        Me.TextBox54.Top = 1.392!
        Me.TextBox54.Width = 1.229667!
        '
        'TextBox55
        '
        Me.TextBox55.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox55.DataField = "SectionIVBooksAndSuppliesCurrent"
        Me.TextBox55.Height = 0.1979998!
        Me.TextBox55.Left = 5.03!
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.OutputFormat = resources.GetString("TextBox55.OutputFormat")
        Me.TextBox55.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox55.Tag = ""
        Me.TextBox55.Text = "SectionIVBooksAndSuppliesCurrent"
        Me.TextBox55.Top = 1.602!
        Me.TextBox55.Width = 1.229667!
        '
        'TextBox56
        '
        Me.TextBox56.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox56.DataField = "SectionIVServicesAndOtherOperatingExpensesCurrent"
        Me.TextBox56.Height = 0.125!
        Me.TextBox56.Left = 5.03!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.OutputFormat = resources.GetString("TextBox56.OutputFormat")
        Me.TextBox56.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox56.Tag = ""
        Me.TextBox56.Text = "SectionIVServicesAndOtherOperatingExpensesCurrent"
        Me.TextBox56.Top = 1.871!
        Me.TextBox56.Width = 1.229667!
        '
        'TextBox57
        '
        Me.TextBox57.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox57.DataField = "SectionIVOtherApprovedCapitalOutlayCurrent"
        Me.TextBox57.Height = 0.125!
        Me.TextBox57.Left = 5.03!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.OutputFormat = resources.GetString("TextBox57.OutputFormat")
        Me.TextBox57.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox57.Tag = ""
        Me.TextBox57.Text = "SectionIVOtherApprovedCapitalOutlayCurrent"
        Me.TextBox57.Top = 2.112!
        Me.TextBox57.Width = 1.229667!
        '
        'TextBox58
        '
        Me.TextBox58.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox58.DataField = "SectionIVNewEquipmentCurrent"
        Me.TextBox58.Height = 0.1879998!
        Me.TextBox58.Left = 5.03!
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.OutputFormat = resources.GetString("TextBox58.OutputFormat")
        Me.TextBox58.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox58.Tag = ""
        Me.TextBox58.Text = "SectionIVNewEquipmentCurrent"
        Me.TextBox58.Top = 2.36!
        Me.TextBox58.Width = 1.229667!
        '
        'TextBox59
        '
        Me.TextBox59.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox59.DataField = "SectionIVEquipmentReplacementCurrent"
        Me.TextBox59.Height = 0.1769998!
        Me.TextBox59.Left = 5.03!
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.OutputFormat = resources.GetString("TextBox59.OutputFormat")
        Me.TextBox59.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox59.Tag = ""
        Me.TextBox59.Text = "SectionIVEquipmentReplacementCurrent"
        Me.TextBox59.Top = 2.632!
        Me.TextBox59.Width = 1.229667!
        '
        'TextBox60
        '
        Me.TextBox60.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox60.DataField = "SectionIVDepreciationOrUseAllowanceCurrent"
        Me.TextBox60.Height = 0.1769998!
        Me.TextBox60.Left = 5.03!
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.OutputFormat = resources.GetString("TextBox60.OutputFormat")
        Me.TextBox60.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox60.Tag = ""
        Me.TextBox60.Text = "SectionIVDepreciationOrUseAllowanceCurrent"
        Me.TextBox60.Top = 2.85!
        Me.TextBox60.Width = 1.229667!
        '
        'TextBox61
        '
        Me.TextBox61.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox61.DataField = "SectionIVStartUpExpensesCurrent"
        Me.TextBox61.Height = 0.188!
        Me.TextBox61.Left = 5.03!
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.OutputFormat = resources.GetString("TextBox61.OutputFormat")
        Me.TextBox61.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox61.Tag = ""
        Me.TextBox61.Text = "SectionIVStartUpExpensesCurrent"
        Me.TextBox61.Top = 3.1!
        Me.TextBox61.Width = 1.229667!
        '
        'TextBox62
        '
        Me.TextBox62.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox62.DataField = "SectionIVIndirectCostsCurrent"
        Me.TextBox62.Height = 0.1769998!
        Me.TextBox62.Left = 5.03!
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.OutputFormat = resources.GetString("TextBox62.OutputFormat")
        Me.TextBox62.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox62.Tag = ""
        Me.TextBox62.Text = "SectionIVIndirectCostsCurrent"
        Me.TextBox62.Top = 3.621!
        Me.TextBox62.Width = 1.229667!
        '
        'TextBox70
        '
        Me.TextBox70.DataField = "SectionIVTotalReimbursableExpensesTotal"
        Me.TextBox70.Height = 0.1666667!
        Me.TextBox70.Left = 6.418!
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.OutputFormat = resources.GetString("TextBox70.OutputFormat")
        Me.TextBox70.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox70.Tag = ""
        Me.TextBox70.Text = "=[txtSectionIVTotalReimbursableExpensesPrior]+[txtSectionIVTotalReimbursableExpen" &
    "sesCurrent]"
        Me.TextBox70.Top = 4.12!
        Me.TextBox70.Width = 1.195!
        '
        'TextBox71
        '
        Me.TextBox71.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox71.DataField = "SectionIVCertificatedSalariesTotal"
        Me.TextBox71.Height = 0.167!
        Me.TextBox71.Left = 6.418!
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.OutputFormat = resources.GetString("TextBox71.OutputFormat")
        Me.TextBox71.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox71.Tag = ""
        Me.TextBox71.Text = "=[txtSectionIVCertificatedSalariesPrior]+[txtSectionIVCertificatedSalariesCurrent]"
        Me.TextBox71.Top = 0.891!
        Me.TextBox71.Width = 1.125!
        '
        'TextBox72
        '
        Me.TextBox72.DataField = "SectionIVClassifiedSalariesTotal"
        Me.TextBox72.Height = 0.1659999!
        Me.TextBox72.Left = 6.418!
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.OutputFormat = resources.GetString("TextBox72.OutputFormat")
        Me.TextBox72.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox72.Tag = ""
        Me.TextBox72.Text = "=[txtSectionIVClassifiedSalariesPrior]+[txtSectionIVClassifiedSalariesCurrent]"
        Me.TextBox72.Top = 1.1!
        Me.TextBox72.Width = 1.125!
        '
        'TextBox73
        '
        Me.TextBox73.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox73.DataField = "SectionIVEmployeeBenefitsTotal"
        Me.TextBox73.Height = 0.2079998!
        Me.TextBox73.Left = 6.418!
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.OutputFormat = resources.GetString("TextBox73.OutputFormat")
        Me.TextBox73.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox73.Tag = ""
        Me.TextBox73.Text = "=[txtSectionIVEmployeeBenefitsPrior]+[txtSectionIVEmployeeBenefitsCurrent]"
        Me.TextBox73.Top = 1.392!
        Me.TextBox73.Width = 1.125!
        '
        'TextBox74
        '
        Me.TextBox74.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox74.DataField = "SectionIVBooksAndSuppliesTotal"
        Me.TextBox74.Height = 0.1569999!
        Me.TextBox74.Left = 6.418!
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.OutputFormat = resources.GetString("TextBox74.OutputFormat")
        Me.TextBox74.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox74.Tag = ""
        Me.TextBox74.Text = "=[txtSectionIVBooksAndSuppliesPrior]+[txtSectionIVBooksAndSuppliesCurrent]"
        Me.TextBox74.Top = 1.602!
        Me.TextBox74.Width = 1.125!
        '
        'TextBox75
        '
        Me.TextBox75.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox75.DataField = "SectionIVServicesAndOtherOperatingExpensesTotal"
        Me.TextBox75.Height = 0.1660001!
        Me.TextBox75.Left = 6.418!
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.OutputFormat = resources.GetString("TextBox75.OutputFormat")
        Me.TextBox75.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox75.Tag = ""
        Me.TextBox75.Text = "=[txtSectionIVServicesAndOtherOperatingExpensesPrior]+[txtSectionIVServicesAndOth" &
    "erOperatingExpensesCurrent]"
        Me.TextBox75.Top = 1.871!
        Me.TextBox75.Width = 1.125!
        '
        'TextBox76
        '
        Me.TextBox76.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox76.DataField = "SectionIVOtherApprovedCapitalOutlayTotal"
        Me.TextBox76.Height = 0.1660001!
        Me.TextBox76.Left = 6.418!
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.OutputFormat = resources.GetString("TextBox76.OutputFormat")
        Me.TextBox76.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox76.Tag = ""
        Me.TextBox76.Text = "=[txtSectionIVOtherApprovedCapitalOutlayPrior]+[txtSectionIVOtherApprovedCapitalO" &
    "utlayCurrent]"
        Me.TextBox76.Top = 2.112!
        Me.TextBox76.Width = 1.125!
        '
        'TextBox77
        '
        Me.TextBox77.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox77.DataField = "SectionIVNewEquipmentTotal"
        Me.TextBox77.Height = 0.1879998!
        Me.TextBox77.Left = 6.418!
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.OutputFormat = resources.GetString("TextBox77.OutputFormat")
        Me.TextBox77.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox77.Tag = ""
        Me.TextBox77.Text = "=[txtSectionIVNewEquipmentPrior]+[txtSectionIVNewEquipmentCurrent]"
        Me.TextBox77.Top = 2.36!
        Me.TextBox77.Width = 1.125!
        '
        'TextBox78
        '
        Me.TextBox78.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox78.DataField = "SectionIVEquipmentReplacementTotal"
        Me.TextBox78.Height = 0.1769998!
        Me.TextBox78.Left = 6.418!
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.OutputFormat = resources.GetString("TextBox78.OutputFormat")
        Me.TextBox78.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox78.Tag = ""
        Me.TextBox78.Text = "=[txtSectionIVEquipmentReplacementPrior]+[txtSectionIVEquipmentReplacementCurrent" &
    "]"
        Me.TextBox78.Top = 2.632!
        Me.TextBox78.Width = 1.125!
        '
        'TextBox79
        '
        Me.TextBox79.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox79.DataField = "SectionIVDepreciationOrUseAllowanceTotal"
        Me.TextBox79.Height = 0.2180001!
        Me.TextBox79.Left = 6.418!
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.OutputFormat = resources.GetString("TextBox79.OutputFormat")
        Me.TextBox79.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox79.Tag = ""
        Me.TextBox79.Text = "=[txtSectionIVDepreciationOrUseAllowancePrior]+[txtSectionIVDepreciationOrUseAllo" &
    "wanceCurrent]"
        Me.TextBox79.Top = 2.85!
        Me.TextBox79.Width = 1.125!
        '
        'TextBox80
        '
        Me.TextBox80.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox80.DataField = "SectionIVStartUpExpensesTotal"
        Me.TextBox80.Height = 0.188!
        Me.TextBox80.Left = 6.418!
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.OutputFormat = resources.GetString("TextBox80.OutputFormat")
        Me.TextBox80.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox80.Tag = ""
        Me.TextBox80.Text = "=[txtSectionIVStartUpExpensesPrior]+[txtSectionIVStartUpExpensesCurrent]"
        Me.TextBox80.Top = 3.1!
        Me.TextBox80.Width = 1.125!
        '
        'TextBox81
        '
        Me.TextBox81.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox81.DataField = "SectionIVIndirectCostsTotal"
        Me.TextBox81.Height = 0.1770003!
        Me.TextBox81.Left = 6.418!
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.OutputFormat = resources.GetString("TextBox81.OutputFormat")
        Me.TextBox81.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox81.Tag = ""
        Me.TextBox81.Text = "=[txtSectionIVIndirectCostsPrior]+[txtSectionIVIndirectCostsCurrent]"
        Me.TextBox81.Top = 3.621!
        Me.TextBox81.Width = 1.125!
        '
        'TextBox129
        '
        Me.TextBox129.DataField = "SectionIVIndirectCostsPercentage"
        Me.TextBox129.Height = 0.1869996!
        Me.TextBox129.Left = 9.369!
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.OutputFormat = resources.GetString("TextBox129.OutputFormat")
        Me.TextBox129.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox129.Tag = ""
        Me.TextBox129.Text = "SectionIVIndirectCostsPercentage"
        Me.TextBox129.Top = 4.12!
        Me.TextBox129.Width = 1.128!
        '
        'Label122
        '
        Me.Label122.Height = 0.1869998!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 7.723001!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label122.Tag = ""
        Me.Label122.Text = "Approved Indirect Costs Rate"
        Me.Label122.Top = 4.12!
        Me.Label122.Width = 1.490334!
        '
        'Label123
        '
        Me.Label123.Height = 0.1659999!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 0.052!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label123.Tag = ""
        Me.Label123.Text = "Budget Impasse Credit"
        Me.Label123.Top = 3.351!
        Me.Label123.Width = 1.958333!
        '
        'TextBox130
        '
        Me.TextBox130.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox130.DataField = "SectionIVBudgetImpasseCreditPrior"
        Me.TextBox130.Height = 0.1660001!
        Me.TextBox130.Left = 3.584!
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.OutputFormat = resources.GetString("TextBox130.OutputFormat")
        Me.TextBox130.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox130.Tag = ""
        Me.TextBox130.Text = "SectionIVBudgetImpasseCreditPrior"
        Me.TextBox130.Top = 3.351!
        Me.TextBox130.Width = 1.329667!
        '
        'TextBox131
        '
        Me.TextBox131.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox131.DataField = "SectionIVBudgetImpasseCreditCurrent"
        Me.TextBox131.Height = 0.125!
        Me.TextBox131.Left = 5.03!
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.OutputFormat = resources.GetString("TextBox131.OutputFormat")
        Me.TextBox131.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox131.Tag = ""
        Me.TextBox131.Text = "SectionIVBudgetImpasseCreditCurrent"
        Me.TextBox131.Top = 3.351!
        Me.TextBox131.Width = 1.229667!
        '
        'TextBox132
        '
        Me.TextBox132.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox132.DataField = "SectionIVBudgetImpasseCreditTotal"
        Me.TextBox132.Height = 0.1660001!
        Me.TextBox132.Left = 6.418!
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.OutputFormat = resources.GetString("TextBox132.OutputFormat")
        Me.TextBox132.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox132.Tag = ""
        Me.TextBox132.Text = "=[txtSectionIVBudgetImpasseCreditPrior]+[txtSectionIVBudgetImpasseCreditCurrent]"
        Me.TextBox132.Top = 3.351!
        Me.TextBox132.Width = 1.125!
        '
        'Label125
        '
        Me.Label125.Height = 0.1659998!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 0.04300001!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label125.Tag = ""
        Me.Label125.Text = "Direct Payments to Providers (FCCH only)"
        Me.Label125.Top = 0.632!
        Me.Label125.Width = 4.208333!
        '
        'TextBox136
        '
        Me.TextBox136.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox136.DataField = "SectionIVDirectPaymentsToProvidersPrior"
        Me.TextBox136.Height = 0.166!
        Me.TextBox136.Left = 3.584!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.OutputFormat = resources.GetString("TextBox136.OutputFormat")
        Me.TextBox136.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox136.Tag = ""
        Me.TextBox136.Text = "SectionIVDirectPaymentsToProvidersPrior"
        Me.TextBox136.Top = 0.632!
        Me.TextBox136.Width = 1.329667!
        '
        'TextBox137
        '
        Me.TextBox137.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox137.DataField = "SectionIVDirectPaymentsToProvidersCurrent"
        Me.TextBox137.Height = 0.166!
        Me.TextBox137.Left = 5.03!
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.OutputFormat = resources.GetString("TextBox137.OutputFormat")
        Me.TextBox137.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox137.Tag = ""
        Me.TextBox137.Text = "SectionIVDirectPaymentsToProvidersCurrent"
        Me.TextBox137.Top = 0.632!
        Me.TextBox137.Width = 1.229667!
        '
        'TextBox138
        '
        Me.TextBox138.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox138.DataField = "SectionIVDirectPaymentsToProvidersTotal"
        Me.TextBox138.Height = 0.166!
        Me.TextBox138.Left = 6.418!
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.OutputFormat = resources.GetString("TextBox138.OutputFormat")
        Me.TextBox138.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox138.Tag = ""
        Me.TextBox138.Text = "=[txtSectionIVDirectPaymentsToProvidersPrior]+[txtSectionIVDirectPaymentsToProvid" &
    "ersCurrent]"
        Me.TextBox138.Top = 0.632!
        Me.TextBox138.Width = 1.125!
        '
        'Line62
        '
        Me.Line62.Height = 0!
        Me.Line62.Left = 0.022!
        Me.Line62.LineWeight = 0!
        Me.Line62.Name = "Line62"
        Me.Line62.Tag = ""
        Me.Line62.Top = 0.5890002!
        Me.Line62.Width = 7.568!
        Me.Line62.X1 = 0.022!
        Me.Line62.X2 = 7.59!
        Me.Line62.Y1 = 0.5890002!
        Me.Line62.Y2 = 0.5890002!
        '
        'Label132
        '
        Me.Label132.Height = 0.1666667!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0.354!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label132.Tag = ""
        Me.Label132.Text = "No Supplemental Revenue Check this box and omit Page 8."
        Me.Label132.Top = 5.777!
        Me.Label132.Width = 3.437001!
        '
        'Line26
        '
        Me.Line26.Height = 0.0004160404!
        Me.Line26.Left = 0!
        Me.Line26.LineWeight = 0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 2.547584!
        Me.Line26.Width = 7.59!
        Me.Line26.X1 = 0!
        Me.Line26.X2 = 7.59!
        Me.Line26.Y1 = 2.548!
        Me.Line26.Y2 = 2.547584!
        '
        'Line63
        '
        Me.Line63.Height = 0.0004163384!
        Me.Line63.Left = 0!
        Me.Line63.LineWeight = 0!
        Me.Line63.Name = "Line63"
        Me.Line63.Tag = ""
        Me.Line63.Top = 0.8285838!
        Me.Line63.Width = 7.59!
        Me.Line63.X1 = 0!
        Me.Line63.X2 = 7.59!
        Me.Line63.Y1 = 0.8290001!
        Me.Line63.Y2 = 0.8285838!
        '
        'Line20
        '
        Me.Line20.Height = 0.0004160404!
        Me.Line20.Left = 0!
        Me.Line20.LineWeight = 0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 1.058584!
        Me.Line20.Width = 7.59!
        Me.Line20.X1 = 0!
        Me.Line20.X2 = 7.59!
        Me.Line20.Y1 = 1.059!
        Me.Line20.Y2 = 1.058584!
        '
        'Line21
        '
        Me.Line21.Height = 0.0004160404!
        Me.Line21.Left = 0!
        Me.Line21.LineWeight = 0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 1.328584!
        Me.Line21.Width = 7.59!
        Me.Line21.X1 = 0!
        Me.Line21.X2 = 7.59!
        Me.Line21.Y1 = 1.329!
        Me.Line21.Y2 = 1.328584!
        '
        'Line22
        '
        Me.Line22.Height = 0.0004160404!
        Me.Line22.Left = 0!
        Me.Line22.LineWeight = 0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 1.558584!
        Me.Line22.Width = 7.59!
        Me.Line22.X1 = 0!
        Me.Line22.X2 = 7.59!
        Me.Line22.Y1 = 1.559!
        Me.Line22.Y2 = 1.558584!
        '
        'Line23
        '
        Me.Line23.Height = 0.0004159212!
        Me.Line23.Left = 0!
        Me.Line23.LineWeight = 0!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 1.799584!
        Me.Line23.Width = 7.59!
        Me.Line23.X1 = 0!
        Me.Line23.X2 = 7.59!
        Me.Line23.Y1 = 1.8!
        Me.Line23.Y2 = 1.799584!
        '
        'Line24
        '
        Me.Line24.Height = 0.0004160404!
        Me.Line24.Left = 0!
        Me.Line24.LineWeight = 0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 2.059584!
        Me.Line24.Width = 7.59!
        Me.Line24.X1 = 0!
        Me.Line24.X2 = 7.59!
        Me.Line24.Y1 = 2.06!
        Me.Line24.Y2 = 2.059584!
    End Sub

End Class
