Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export.Excel.Section
Imports GrapeCity.ActiveReports.Export.Pdf.Section

Imports Newtonsoft

Partial Public Class FENVARIO8501Report
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "   Report Designer "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FENVARIO8501Report))
        Me.TextBox20.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "=[txtSectionIIIRestrictedIncomeOtherPrior]+[txtSectionIIIRestrictedIncomeOtherCur" &
    "rent]"
        Me.TextBox20.Top = 1.047!
        Me.TextBox20.Width = 1.041667!
        Me.TextBox22.DataField = "SectionIIIRestrictedIncomeSubtotalPrior"
        Me.TextBox22.Height = 0.1350001!
        Me.TextBox22.Left = 6.812!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.OutputFormat = resources.GetString("TextBox22.OutputFormat")
        Me.TextBox22.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "=[txtSectionIIIChildNutritionProgramsPrior]+[txtSectionIIICountyMaintenanceOfEffo" &
    "rtPrior]+[txtSectionIIIRestrictedIncomeOtherPrior]"
        Me.TextBox22.Top = 1.318!
        Me.TextBox22.Width = 1.042!
        Me.TextBox23.DataField = "SectionIIIRestrictedIncomeSubtotalCurrent"
        Me.TextBox23.Height = 0.1350001!
        Me.TextBox23.Left = 8.179!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.OutputFormat = resources.GetString("TextBox23.OutputFormat")
        Me.TextBox23.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "=[txtSectionIIIChildNutritionProgramsCurrent]+[txtSectionIIICountyMaintenanceOfEf" &
    "fortCurrent]+[txtSectionIIIRestrictedIncomeOtherCurrent]"
        Me.TextBox23.Top = 1.318!
        Me.TextBox23.Width = 1.042!
        Me.TextBox24.DataField = "SectionIIIRestrictedIncomeSubtotalTotal"
        Me.TextBox24.Height = 0.1350001!
        Me.TextBox24.Left = 9.553!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.OutputFormat = resources.GetString("TextBox24.OutputFormat")
        Me.TextBox24.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "=[txtSectionIIIRestrictedIncomeSubtotalPrior]+[txtSectionIIIRestrictedIncomeSubtot" &
    "alCurrent]"
        Me.TextBox24.Top = 1.318!
        Me.TextBox24.Width = 1.042!
        Me.TextBox25.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox25.DataField = "SectionIIITransferFromReserveGeneralPrior"
        Me.TextBox25.Height = 0.177!
        Me.TextBox25.Left = 6.812!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.OutputFormat = resources.GetString("TextBox25.OutputFormat")
        Me.TextBox25.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox25.Tag = ""
        Me.TextBox25.Text = "SectionIIITransferFromReserveGeneralPrior"
        Me.TextBox25.Top = 1.567!
        Me.TextBox25.Width = 1.041667!
        Me.TextBox26.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox26.DataField = "SectionIIIFamilyFeesForCertifiedChildrenPrior"
        Me.TextBox26.Height = 0.167!
        Me.TextBox26.Left = 6.812!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.OutputFormat = resources.GetString("TextBox26.OutputFormat")
        Me.TextBox26.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "SectionIIIFamilyFeesForCertifiedChildrenPrior"
        Me.TextBox26.Top = 2.296!
        Me.TextBox26.Width = 1.041667!
        Me.TextBox27.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox27.DataField = "SectionIIIInterestEarnedOnChildDevPrior"
        Me.TextBox27.Height = 0.167!
        Me.TextBox27.Left = 6.812!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.OutputFormat = resources.GetString("TextBox27.OutputFormat")
        Me.TextBox27.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = "SectionIIIInterestEarnedOnChildDevPrior"
        Me.TextBox27.Top = 2.547!
        Me.TextBox27.Width = 1.041667!
        Me.TextBox28.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox28.DataField = "SectionIIIFamilyFeesForNoncertifiedChildrenPrior"
        Me.TextBox28.Height = 0.167!
        Me.TextBox28.Left = 6.645!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.OutputFormat = resources.GetString("TextBox28.OutputFormat")
        Me.TextBox28.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox28.Tag = ""
        Me.TextBox28.Text = "SectionIIIFamilyFeesForNoncertifiedChildrenPrior"
        Me.TextBox28.Top = 2.859!
        Me.TextBox28.Width = 1.286667!
        Me.TextBox29.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox29.DataField = "SectionIIIHeadStartPrior"
        Me.TextBox29.Height = 0.167!
        Me.TextBox29.Left = 6.645!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.OutputFormat = resources.GetString("TextBox29.OutputFormat")
        Me.TextBox29.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox29.Tag = ""
        Me.TextBox29.Text = "SectionIIIHeadStartPrior"
        Me.TextBox29.Top = 3.181!
        Me.TextBox29.Width = 1.286667!
        Me.TextBox30.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox30.DataField = "SectionIIIUnrestrictedIncomeOtherPrior"
        Me.TextBox30.Height = 0.167!
        Me.TextBox30.Left = 6.645!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.OutputFormat = resources.GetString("TextBox30.OutputFormat")
        Me.TextBox30.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox30.Tag = ""
        Me.TextBox30.Text = "SectionIIIUnrestrictedIncomeOtherPrior"
        Me.TextBox30.Top = 3.411!
        Me.TextBox30.Width = 1.286667!
        Me.TextBox31.DataField = "SectionIIITotalRevenuePrior"
        Me.TextBox31.Height = 0.167!
        Me.TextBox31.Left = 6.853333!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.OutputFormat = resources.GetString("TextBox31.OutputFormat")
        Me.TextBox31.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox31.Tag = ""
        Me.TextBox31.Text = resources.GetString("TextBox31.Text")
        Me.TextBox31.Top = 3.681!
        Me.TextBox31.Width = 1.078333!
        Me.TextBox44.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox44.DataField = "SectionIIITransferFromReserveGeneralCurrent"
        Me.TextBox44.Height = 0.177!
        Me.TextBox44.Left = 8.179!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.OutputFormat = resources.GetString("TextBox44.OutputFormat")
        Me.TextBox44.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox44.Tag = ""
        Me.TextBox44.Text = "SectionIIITransferFromReserveGeneralCurrent"
        Me.TextBox44.Top = 1.567!
        Me.TextBox44.Width = 1.041667!
        Me.TextBox45.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox45.DataField = "SectionIIIFamilyFeesForCertifiedChildrenCurrent"
        Me.TextBox45.Height = 0.167!
        Me.TextBox45.Left = 8.179!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.OutputFormat = resources.GetString("TextBox45.OutputFormat")
        Me.TextBox45.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox45.Tag = ""
        Me.TextBox45.Text = "SectionIIIFamilyFeesForCertifiedChildrenCurrent"
        Me.TextBox45.Top = 2.296!
        Me.TextBox45.Width = 1.041667!
        Me.TextBox46.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox46.DataField = "SectionIIIInterestEarnedOnChildDevCurrent"
        Me.TextBox46.Height = 0.167!
        Me.TextBox46.Left = 8.179!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.OutputFormat = resources.GetString("TextBox46.OutputFormat")
        Me.TextBox46.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox46.Tag = ""
        Me.TextBox46.Text = "SectionIIIInterestEarnedOnChildDevCurrent"
        Me.TextBox46.Top = 2.547!
        Me.TextBox46.Width = 1.041667!
        Me.TextBox48.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox48.DataField = "SectionIIIHeadStartCurrent"
        Me.TextBox48.Height = 0.167!
        Me.TextBox48.Left = 8.043!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.OutputFormat = resources.GetString("TextBox48.OutputFormat")
        Me.TextBox48.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox48.Tag = ""
        Me.TextBox48.Text = "SectionIIIHeadStartCurrent"
        Me.TextBox48.Top = 3.181!
        Me.TextBox48.Width = 1.207667!
        Me.TextBox49.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox49.DataField = "SectionIIIUnrestrictedIncomeOtherCurrent"
        Me.TextBox49.Height = 0.167!
        Me.TextBox49.Left = 8.043!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.OutputFormat = resources.GetString("TextBox49.OutputFormat")
        Me.TextBox49.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox49.Tag = ""
        Me.TextBox49.Text = "SectionIIIUnrestrictedIncomeOtherCurrent"
        Me.TextBox49.Top = 3.411!
        Me.TextBox49.Width = 1.207667!
        Me.TextBox50.DataField = "SectionIIITotalRevenueCurrent"
        Me.TextBox50.Height = 0.167!
        Me.TextBox50.Left = 8.043!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.OutputFormat = resources.GetString("TextBox50.OutputFormat")
        Me.TextBox50.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox50.Tag = ""
        Me.TextBox50.Text = resources.GetString("TextBox50.Text")
        Me.TextBox50.Top = 3.681!
        Me.TextBox50.Width = 1.207667!
        Me.TextBox63.DataField = "SectionIIITransferFromReserveGeneralTotal"
        Me.TextBox63.Height = 0.177!
        Me.TextBox63.Left = 9.553!
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.OutputFormat = resources.GetString("TextBox63.OutputFormat")
        Me.TextBox63.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox63.Tag = ""
        Me.TextBox63.Text = "=[txtSectionIIITransferFromReserveGeneralPrior]+[txtSectionIIITransferFromReserve" &
    "GeneralCurrent]"
        Me.TextBox63.Top = 1.567!
        Me.TextBox63.Width = 1.041667!
        Me.TextBox64.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox64.DataField = "SectionIIIFamilyFeesForCertifiedChildrenTotal"
        Me.TextBox64.Height = 0.167!
        Me.TextBox64.Left = 9.553!
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.OutputFormat = resources.GetString("TextBox64.OutputFormat")
        Me.TextBox64.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox64.Tag = ""
        Me.TextBox64.Text = "=[txtSectionIIIFamilyFeesForCertifiedChildrenPrior]+[txtSectionIIIFamilyFeesForCe" &
    "rtifiedChildrenCurrent]"
        Me.TextBox64.Top = 2.296!
        Me.TextBox64.Width = 1.041667!
        Me.TextBox65.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox65.DataField = "SectionIIIInterestEarnedOnChildDevTotal"
        Me.TextBox65.Height = 0.167!
        Me.TextBox65.Left = 9.553!
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.OutputFormat = resources.GetString("TextBox65.OutputFormat")
        Me.TextBox65.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox65.Tag = ""
        Me.TextBox65.Text = "=[txtSectionIIIInterestEarnedOnChildDevPrior]+[txtSectionIIIInterestEarnedOnChildD" &
    "evCurrent]"
        Me.TextBox65.Top = 2.547!
        Me.TextBox65.Width = 1.041667!
        Me.TextBox66.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox66.DataField = "SectionIIIFamilyFeesForNoncertifiedChildrenTotal"
        Me.TextBox66.Height = 0.167!
        Me.TextBox66.Left = 9.429001!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.OutputFormat = resources.GetString("TextBox66.OutputFormat")
        Me.TextBox66.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox66.Tag = ""
        Me.TextBox66.Text = "=[txtSectionIIIFamilyFeesForNoncertifiedChildrenPrior]+[txtSectionIIIFamilyFeesFo" &
    "rNoncertifiedChildrenCurrent]"
        Me.TextBox66.Top = 2.859!
        Me.TextBox66.Width = 1.165999!
        Me.TextBox67.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox67.DataField = "SectionIIIHeadStartTotal"
        Me.TextBox67.Height = 0.167!
        Me.TextBox67.Left = 9.429001!
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.OutputFormat = resources.GetString("TextBox67.OutputFormat")
        Me.TextBox67.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox67.Tag = ""
        Me.TextBox67.Text = "=[txtSectionIIIHeadStartPrior]+[txtSectionIIIHeadStartCurrent]"
        Me.TextBox67.Top = 3.181!
        Me.TextBox67.Width = 1.165999!
        Me.TextBox68.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox68.DataField = "SectionIIIUnrestrictedIncomeOtherTotal"
        Me.TextBox68.Height = 0.167!
        Me.TextBox68.Left = 9.429001!
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.OutputFormat = resources.GetString("TextBox68.OutputFormat")
        Me.TextBox68.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox68.Tag = ""
        Me.TextBox68.Text = "=[txtSectionIIIUnrestrictedIncomeOtherPrior]+[txtSectionIIIUnrestrictedIncomeOthe" &
    "rCurrent]"
        Me.TextBox68.Top = 3.411!
        Me.TextBox68.Width = 1.165999!
        Me.TextBox69.DataField = "SectionIIITotalRevenueTotal"
        Me.TextBox69.Height = 0.167!
        Me.TextBox69.Left = 9.429001!
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.OutputFormat = resources.GetString("TextBox69.OutputFormat")
        Me.TextBox69.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox69.Tag = ""
        Me.TextBox69.Text = "=[txtSectionIIITotalRevenuePrior]+[txtSectionIIITotalRevenueCurrent]"
        Me.TextBox69.Top = 3.681!
        Me.TextBox69.Width = 1.165999!
        Me.Label124.Height = 0.15625!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 0.052!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label124.Tag = ""
        Me.Label124.Text = "Transfer From Reserve Professional Development"
        Me.Label124.Top = 1.797!
        Me.Label124.Width = 4.134834!
        Me.TextBox135.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox135.DataField = "SectionIIITransferFromReserveProfessionalDevelopmentTotal"
        Me.TextBox135.Height = 0.135!
        Me.TextBox135.Left = 9.553!
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.OutputFormat = resources.GetString("TextBox135.OutputFormat")
        Me.TextBox135.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox135.Tag = ""
        Me.TextBox135.Text = "=[txtSectionIIITransferFromReserveProfessionalDevelopmentPrior]+[txtSectionIIITra" &
    "nsferFromReserveProfessionalDevelopmentCurrent]"
        Me.TextBox135.Top = 1.797!
        Me.TextBox135.Width = 1.041667!
        Me.Label126.Height = 0.1354167!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.052!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label126.Tag = ""
        Me.Label126.Text = "Transfer from Reserve Total"
        Me.Label126.Top = 2.036!
        Me.Label126.Width = 2.046!
        Me.TextBox139.DataField = "SectionIIITransferFromReserveSubtotalPrior"
        Me.TextBox139.Height = 0.156!
        Me.TextBox139.Left = 6.812!
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.OutputFormat = resources.GetString("TextBox139.OutputFormat")
        Me.TextBox139.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox139.Tag = ""
        Me.TextBox139.Text = "=[txtSectionIIITransferFromReserveGeneralPrior]+[txtSectionIIITransferFromReserve" &
    "ProfessionalDevelopmentPrior]"
        Me.TextBox139.Top = 2.036!
        Me.TextBox139.Width = 1.042!
        Me.TextBox140.DataField = "SectionIIITransferFromReserveSubtotalCurrent"
        Me.TextBox140.Height = 0.156!
        Me.TextBox140.Left = 8.179!
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.OutputFormat = resources.GetString("TextBox140.OutputFormat")
        Me.TextBox140.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox140.Tag = ""
        Me.TextBox140.Text = "=[txtSectionIIITransferFromReserveGeneralCurrent]+[txtSectionIIITransferFromReser" &
    "veProfessionalDevelopmentCurrent]"
        Me.TextBox140.Top = 2.036!
        Me.TextBox140.Width = 1.041999!
        Me.TextBox141.DataField = "SectionIIITransferFromReserveSubtotalTotal"
        Me.TextBox141.Height = 0.156!
        Me.TextBox141.Left = 9.553!
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.OutputFormat = resources.GetString("TextBox141.OutputFormat")
        Me.TextBox141.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 0"
        Me.TextBox141.Tag = ""
        Me.TextBox141.Text = "=[txtSectionIIITransferFromReserveSubtotalPrior]+[txtSectionIIITransferFromReserv" &
    "eSubtotalCurrent]"
        Me.TextBox141.Top = 2.036!
        Me.TextBox141.Width = 1.042!
        Me.Line65.Height = 0.1666667!
        Me.Line65.Left = 0.012!
        Me.Line65.LineWeight = 1!
        Me.Line65.Name = "Line65"
        Me.Line65.Tag = ""
        Me.Line65.Top = 0.526!
        Me.Line65.Width = 0!
        Me.Line65.X1 = 0.012!
        Me.Line65.X2 = 0.012!
        Me.Line65.Y1 = 0.526!
        Me.Line65.Y2 = 0.6926667!
        Me.TextBox82.DataField = "SectionIIIUnrestrictedIncomeOtherDescription"
        Me.TextBox82.Height = 0.198!
        Me.TextBox82.Left = 1.533!
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; white-spa" &
    "ce: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.TextBox82.Tag = ""
        Me.TextBox82.Text = "SectionIIIUnrestrictedIncomeOtherDescription"
        Me.TextBox82.Top = 3.411!
        Me.TextBox82.Width = 3.426667!
        Me.Line18.Height = 0.0002498627!
        Me.Line18.Left = 0!
        Me.Line18.LineWeight = 0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 3.60875!
        Me.Line18.Width = 10.626!
        Me.Line18.X1 = 0!
        Me.Line18.X2 = 10.626!
        Me.Line18.Y1 = 3.609!
        Me.Line18.Y2 = 3.60875!
        Me.Line40.Height = 0.0002501011!
        Me.Line40.Left = 0.012!
        Me.Line40.LineWeight = 0!
        Me.Line40.Name = "Line40"
        Me.Line40.Tag = ""
        Me.Line40.Top = 3.35775!
        Me.Line40.Width = 10.614!
        Me.Line40.X1 = 0.012!
        Me.Line40.X2 = 10.626!
        Me.Line40.Y1 = 3.358!
        Me.Line40.Y2 = 3.35775!
        Me.Line64.Height = 0!
        Me.Line64.Left = 0.012!
        Me.Line64.LineWeight = 0!
        Me.Line64.Name = "Line64"
        Me.Line64.Tag = ""
        Me.Line64.Top = 2.776!
        Me.Line64.Width = 10.614!
        Me.Line64.X1 = 0.012!
        Me.Line64.X2 = 10.626!
        Me.Line64.Y1 = 2.776!
        Me.Line64.Y2 = 2.776!
        Me.Line59.Height = 0!
        Me.Line59.Left = 0.012!
        Me.Line59.LineWeight = 0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 2.234!
        Me.Line59.Width = 10.614!
        Me.Line59.X1 = 0.012!
        Me.Line59.X2 = 10.626!
        Me.Line59.Y1 = 2.234!
        Me.Line59.Y2 = 2.234!
        Me.Line11.Height = 0!
        Me.Line11.Left = 0.012!
        Me.Line11.LineWeight = 0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 1.504!
        Me.Line11.Width = 10.614!
        Me.Line11.X1 = 0.012!
        Me.Line11.X2 = 10.626!
        Me.Line11.Y1 = 1.504!
        Me.Line11.Y2 = 1.504!
        Me.Line9.Height = 0!
        Me.Line9.Left = 0.012!
        Me.Line9.LineWeight = 0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.275!
        Me.Line9.Width = 10.614!
        Me.Line9.X1 = 0.012!
        Me.Line9.X2 = 10.626!
        Me.Line9.Y1 = 1.275!
        Me.Line9.Y2 = 1.275!
        Me.Line10.Height = 0.0002499819!
        Me.Line10.Left = 0.012!
        Me.Line10.LineWeight = 0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 1.015!
        Me.Line10.Width = 10.614!
        Me.Line10.X1 = 0.012!
        Me.Line10.X2 = 10.626!
        Me.Line10.Y1 = 1.015!
        Me.Line10.Y2 = 1.01525!
        Me.Line34.Height = 0!
        Me.Line34.Left = 0.012!
        Me.Line34.LineWeight = 0!
        Me.Line34.Name = "Line34"
        Me.Line34.Tag = ""
        Me.Line34.Top = 1.994!
        Me.Line34.Width = 10.614!
        Me.Line34.X1 = 0.012!
        Me.Line34.X2 = 10.626!
        Me.Line34.Y1 = 1.994!
        Me.Line34.Y2 = 1.994!
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.012!
        Me.Line5.LineWeight = 0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 1.755!
        Me.Line5.Width = 10.614!
        Me.Line5.X1 = 0.012!
        Me.Line5.X2 = 10.626!
        Me.Line5.Y1 = 1.755!
        Me.Line5.Y2 = 1.755!
        Me.Line8.Height = 0!
        Me.Line8.Left = 0.012!
        Me.Line8.LineWeight = 0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.734!
        Me.Line8.Width = 10.614!
        Me.Line8.X1 = 0.012!
        Me.Line8.X2 = 10.626!
        Me.Line8.Y1 = 0.734!
        Me.Line8.Y2 = 0.734!
        Me.Line6.Height = 0.0002501011!
        Me.Line6.Left = 0.012!
        Me.Line6.LineWeight = 0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 3.09375!
        Me.Line6.Width = 10.614!
        Me.Line6.X1 = 0.012!
        Me.Line6.X2 = 10.626!
        Me.Line6.Y1 = 3.094!
        Me.Line6.Y2 = 3.09375!
        Me.Line61.Height = 0.0002498627!
        Me.Line61.Left = 0.018!
        Me.Line61.LineWeight = 0!
        Me.Line61.Name = "Line61"
        Me.Line61.Tag = ""
        Me.Line61.Top = 2.54675!
        Me.Line61.Width = 10.614!
        Me.Line61.X1 = 0.018!
        Me.Line61.X2 = 10.632!
        Me.Line61.Y1 = 2.547!
        Me.Line61.Y2 = 2.54675!
        Me.Shape11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape11.Height = 0.5259171!
        Me.Shape11.Left = 0!
        Me.Shape11.Name = "Shape11"
        Me.Shape11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape11.Tag = ""
        Me.Shape11.Top = 0!
        Me.Shape11.Width = 6.569!
        Me.Shape8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Height = 3.385!
        Me.Shape8.Left = 0.012!
        Me.Shape8.Name = "Shape8"
        Me.Shape8.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape8.Tag = ""
        Me.Shape8.Top = 0.526!
        Me.Shape8.Width = 10.614!
        Me.Shape33.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape33.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape33.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape33.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape33.Height = 4.839!
        Me.Shape33.Left = 3.552!
        Me.Shape33.Name = "Shape33"
        Me.Shape33.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape33.Tag = ""
        Me.Shape33.Top = 0!
        Me.Shape33.Width = 1.463!
        Me.Shape9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Height = 0.1866669!
        Me.Shape9.Left = 9.249001!
        Me.Shape9.LineWeight = 0!
        Me.Shape9.Name = "Shape9"
        Me.Shape9.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape9.Tag = ""
        Me.Shape9.Top = 4.12!
        Me.Shape9.Width = 1.332!
        Me.Label6.Height = 0.1879997!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.04200001!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Non-Reimbursable  (State Use Only)"
        Me.Label6.Top = 3.891!
        Me.Label6.Width = 1.958333!
        Me.Shape34.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape34.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape34.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape34.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape34.Height = 4.579!
        Me.Shape34.Left = 6.345!
        Me.Shape34.Name = "Shape34"
        Me.Shape34.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape34.Tag = ""
        Me.Shape34.Top = 0!
        Me.Shape34.Width = 1.265!
        Me.Shape32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape32.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape32.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape32.Height = 4.839!
        Me.Shape32.Left = 5.015!
        Me.Shape32.Name = "Shape32"
        Me.Shape32.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape32.Tag = ""
        Me.Shape32.Top = 0!
        Me.Shape32.Width = 1.328667!
        Me.Shape31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape31.Height = 0.5889998!
        Me.Shape31.Left = 0!
        Me.Shape31.Name = "Shape31"
        Me.Shape31.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape31.Tag = ""
        Me.Shape31.Top = 0!
        Me.Shape31.Width = 3.552!
        Me.TextBox11.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox11.DataField = "SectionIVTotalAdministrativeCostTotal"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 6.418!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 1"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "=[txtSectionIVTotalAdministrativeCostPrior]+[txtSectionIVTotalAdministrativeCostCu" &
    "rrent]"
        Me.TextBox11.Top = 4.371!
        Me.TextBox11.Width = 1.156!
        Me.TextBox10.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox10.DataField = "SectionIVTotalAdministrativeCostCurrent"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 5.03!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 1"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "SectionIVTotalAdministrativeCostCurrent"
        Me.TextBox10.Top = 4.371!
        Me.TextBox10.Width = 1.155333!
        Me.TextBox9.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox9.DataField = "SectionIVTotalAdministrativeCostPrior"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 3.584!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char-" &
    "set: 1"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "SectionIVTotalAdministrativeCostPrior"
        Me.TextBox9.Top = 4.371!
        Me.TextBox9.Width = 1.302334!
        Me.Label15.Height = 0.1666667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.04333369!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Total Administrative Cost (Included in section above)"
        Me.Label15.Top = 4.371!
        Me.Label15.Width = 3.336666!
        Me.Label42.Height = 0.1979167!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.182!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label42.Tag = ""
        Me.Label42.Text = "Reimbursable Expenses"
        Me.Label42.Top = 0.1300001!
        Me.Label42.Width = 3.338!
        Me.Label43.Height = 0.168!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.04200001!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "1000 Certificated Salaries"
        Me.Label43.Top = 0.8910001!
        Me.Label43.Width = 4.208333!
        Me.Label44.Height = 0.188!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.04300001!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label44.Tag = ""
        Me.Label44.Text = "2000 Classified Salaries"
        Me.Label44.Top = 1.1!
        Me.Label44.Width = 4.208333!
        Me.Label45.Height = 0.1669998!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0.04300001!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label45.Tag = ""
        Me.Label45.Text = "3000 Employee Benefits"
        Me.Label45.Top = 1.392!
        Me.Label45.Width = 4.208333!
        Me.Label46.Height = 0.1979998!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.04300001!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "4000 Books and Supplies"
        Me.Label46.Top = 1.602!
        Me.Label46.Width = 4.208333!
        Me.Label47.Height = 0.1659999!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.04300001!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label47.Tag = ""
        Me.Label47.Text = "5000 Services and Other Operating Expenses"
        Me.Label47.Top = 1.871!
        Me.Label47.Width = 4.208333!
        Me.Label48.Height = 0.1659999!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.04300001!
        Me.Label48.Name = "Label48"
    End Sub

#End Region

End Class
