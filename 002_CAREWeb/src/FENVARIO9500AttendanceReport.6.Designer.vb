Partial Public Class FENVARIO9500AttendanceReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FENVARIO9500AttendanceReport))
        Me.TextBox26.OutputFormat = resources.GetString("TextBox26.OutputFormat")
        Me.TextBox26.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 0"
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "SectionIIIFamilyFeesForCertifiedChildrenPrior"
        Me.TextBox26.Top = 1.806!
        Me.TextBox26.Width = 1.041667!
        '
        'TextBox27
        '
        Me.TextBox27.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox27.DataField = "SectionIIIInterestEarnedOnChildDevPrior"
        Me.TextBox27.Height = 0.167!
        Me.TextBox27.Left = 6.812!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.OutputFormat = resources.GetString("TextBox27.OutputFormat")
        Me.TextBox27.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 0"
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = "SectionIIIInterestEarnedOnChildDevPrior"
        Me.TextBox27.Top = 2.057!
        Me.TextBox27.Width = 1.041667!
        '
        'TextBox28
        '
        Me.TextBox28.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox28.DataField = "SectionIIIFamilyFeesForNoncertifiedChildrenPrior"
        Me.TextBox28.Height = 0.167!
        Me.TextBox28.Left = 6.645!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.OutputFormat = resources.GetString("TextBox28.OutputFormat")
        Me.TextBox28.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox28.Tag = ""
        Me.TextBox28.Text = "SectionIIIFamilyFeesForNoncertifiedChildrenPrior"
        Me.TextBox28.Top = 2.369!
        Me.TextBox28.Width = 1.286667!
        '
        'TextBox29
        '
        Me.TextBox29.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox29.DataField = "SectionIIIHeadStartPrior"
        Me.TextBox29.Height = 0.167!
        Me.TextBox29.Left = 6.645!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.OutputFormat = resources.GetString("TextBox29.OutputFormat")
        Me.TextBox29.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox29.Tag = ""
        Me.TextBox29.Text = "SectionIIIHeadStartPrior"
        Me.TextBox29.Top = 2.691!
        Me.TextBox29.Width = 1.286667!
        '
        'TextBox30
        '
        Me.TextBox30.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox30.DataField = "SectionIIIUnrestrictedIncomeOtherPrior"
        Me.TextBox30.Height = 0.167!
        Me.TextBox30.Left = 6.645!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.OutputFormat = resources.GetString("TextBox30.OutputFormat")
        Me.TextBox30.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox30.Tag = ""
        Me.TextBox30.Text = "SectionIIIUnrestrictedIncomeOtherPrior"
        Me.TextBox30.Top = 2.921!
        Me.TextBox30.Width = 1.286667!
        '
        'TextBox31
        '
        Me.TextBox31.DataField = "SectionIIITotalRevenuePrior"
        Me.TextBox31.Height = 0.167!
        Me.TextBox31.Left = 6.853333!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.OutputFormat = resources.GetString("TextBox31.OutputFormat")
        Me.TextBox31.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox31.Tag = ""
        Me.TextBox31.Text = resources.GetString("TextBox31.Text")
        Me.TextBox31.Top = 3.191!
        Me.TextBox31.Width = 1.078333!
        '
        'TextBox44
        '
        Me.TextBox44.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox44.DataField = "SectionIIITransferFromReserveCurrent"
        Me.TextBox44.Height = 0.177!
        Me.TextBox44.Left = 8.179!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.OutputFormat = resources.GetString("TextBox44.OutputFormat")
        Me.TextBox44.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 0"
        Me.TextBox44.Tag = ""
        Me.TextBox44.Text = "SectionIIITransferFromReserveCurrent"
        Me.TextBox44.Top = 1.567!
        Me.TextBox44.Width = 1.041667!
        '
        'TextBox45
        '
        Me.TextBox45.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox45.DataField = "SectionIIIFamilyFeesForCertifiedChildrenCurrent"
        Me.TextBox45.Height = 0.167!
        Me.TextBox45.Left = 8.179!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.OutputFormat = resources.GetString("TextBox45.OutputFormat")
        Me.TextBox45.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 0"
        Me.TextBox45.Tag = ""
        Me.TextBox45.Text = "SectionIIIFamilyFeesForCertifiedChildrenCurrent"
        Me.TextBox45.Top = 1.806!
        Me.TextBox45.Width = 1.041667!
        '
        'TextBox46
        '
        Me.TextBox46.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox46.DataField = "SectionIIIInterestEarnedOnChildDevCurrent"
        Me.TextBox46.Height = 0.167!
        Me.TextBox46.Left = 8.179!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.OutputFormat = resources.GetString("TextBox46.OutputFormat")
        Me.TextBox46.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 0"
        Me.TextBox46.Tag = ""
        Me.TextBox46.Text = "SectionIIIInterestEarnedOnChildDevCurrent"
        Me.TextBox46.Top = 2.057!
        Me.TextBox46.Width = 1.041667!
        '
        'TextBox48
        '
        Me.TextBox48.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox48.DataField = "SectionIIIHeadStartCurrent"
        Me.TextBox48.Height = 0.167!
        Me.TextBox48.Left = 8.043!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.OutputFormat = resources.GetString("TextBox48.OutputFormat")
        Me.TextBox48.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox48.Tag = ""
        Me.TextBox48.Text = "SectionIIIHeadStartCurrent"
        Me.TextBox48.Top = 2.691!
        Me.TextBox48.Width = 1.207667!
        '
        'TextBox49
        '
        Me.TextBox49.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox49.DataField = "SectionIIIUnrestrictedIncomeOtherCurrent"
        Me.TextBox49.Height = 0.167!
        Me.TextBox49.Left = 8.043!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.OutputFormat = resources.GetString("TextBox49.OutputFormat")
        Me.TextBox49.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox49.Tag = ""
        Me.TextBox49.Text = "SectionIIIUnrestrictedIncomeOtherCurrent"
        Me.TextBox49.Top = 2.921!
        Me.TextBox49.Width = 1.207667!
        '
        'TextBox50
        '
        Me.TextBox50.DataField = "SectionIIITotalRevenueCurrent"
        Me.TextBox50.Height = 0.167!
        Me.TextBox50.Left = 8.043!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.OutputFormat = resources.GetString("TextBox50.OutputFormat")
        Me.TextBox50.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox50.Tag = ""
        Me.TextBox50.Text = resources.GetString("TextBox50.Text")
        Me.TextBox50.Top = 3.191!
        Me.TextBox50.Width = 1.207667!
        '
        'TextBox63
        '
        Me.TextBox63.DataField = "SectionIIITransferFromReserveTotal"
        Me.TextBox63.Height = 0.177!
        Me.TextBox63.Left = 9.553!
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.OutputFormat = resources.GetString("TextBox63.OutputFormat")
        Me.TextBox63.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 0"
        Me.TextBox63.Tag = ""
        Me.TextBox63.Text = "=[txtSectionIIITransferFromReservePrior]+[txtSectionIIITransferFromReserveCurrent" &
    "]"
        Me.TextBox63.Top = 1.567!
        Me.TextBox63.Width = 1.041667!
        '
        'TextBox64
        '
        Me.TextBox64.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox64.DataField = "SectionIIIFamilyFeesForCertifiedChildrenTotal"
        Me.TextBox64.Height = 0.167!
        Me.TextBox64.Left = 9.553!
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.OutputFormat = resources.GetString("TextBox64.OutputFormat")
        Me.TextBox64.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 0"
        Me.TextBox64.Tag = ""
        Me.TextBox64.Text = "=[txtSectionIIIFamilyFeesForCertifiedChildrenPrior]+[txtSectionIIIFamilyFeesForCe" &
    "rtifiedChildrenCurrent]"
        Me.TextBox64.Top = 1.806!
        Me.TextBox64.Width = 1.041667!
        '
        'TextBox65
        '
        Me.TextBox65.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox65.DataField = "SectionIIIInterestEarnedOnChildDevTotal"
        Me.TextBox65.Height = 0.167!
        Me.TextBox65.Left = 9.553!
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.OutputFormat = resources.GetString("TextBox65.OutputFormat")
        Me.TextBox65.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-char" &
    "-set: 0"
        Me.TextBox65.Tag = ""
        Me.TextBox65.Text = "=[txtSectionIIIInterestEarnedOnChildDevPrior]+[txtSectionIIIInterestEarnedOnChild" &
    "DevCurrent]"
        Me.TextBox65.Top = 2.057!
        Me.TextBox65.Width = 1.041667!
        '
        'TextBox66
        '
        Me.TextBox66.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox66.DataField = "SectionIIIFamilyFeesForNoncertifiedChildrenTotal"
        Me.TextBox66.Height = 0.167!
        Me.TextBox66.Left = 9.429001!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.OutputFormat = resources.GetString("TextBox66.OutputFormat")
        Me.TextBox66.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox66.Tag = ""
        Me.TextBox66.Text = "=[txtSectionIIIFamilyFeesForNoncertifiedChildrenPrior]+[txtSectionIIIFamilyFeesFo" &
    "rNoncertifiedChildrenCurrent]"
        Me.TextBox66.Top = 2.369!
        Me.TextBox66.Width = 1.165999!
        '
        'TextBox67
        '
        Me.TextBox67.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox67.DataField = "SectionIIIHeadStartTotal"
        Me.TextBox67.Height = 0.167!
        Me.TextBox67.Left = 9.429001!
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.OutputFormat = resources.GetString("TextBox67.OutputFormat")
        Me.TextBox67.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox67.Tag = ""
        Me.TextBox67.Text = "=[txtSectionIIIHeadStartPrior]+[txtSectionIIIHeadStartCurrent]"
        Me.TextBox67.Top = 2.691!
        Me.TextBox67.Width = 1.165999!
        '
        'TextBox68
        '
        Me.TextBox68.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox68.DataField = "SectionIIIUnrestrictedIncomeOtherTotal"
        Me.TextBox68.Height = 0.167!
        Me.TextBox68.Left = 9.429001!
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.OutputFormat = resources.GetString("TextBox68.OutputFormat")
        Me.TextBox68.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox68.Tag = ""
        Me.TextBox68.Text = "=[txtSectionIIIUnrestrictedIncomeOtherPrior]+[txtSectionIIIUnrestrictedIncomeOthe" &
    "rCurrent]"
        Me.TextBox68.Top = 2.921!
        Me.TextBox68.Width = 1.165999!
        '
        'TextBox69
        '
        Me.TextBox69.DataField = "SectionIIITotalRevenueTotal"
        Me.TextBox69.Height = 0.167!
        Me.TextBox69.Left = 9.429001!
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.OutputFormat = resources.GetString("TextBox69.OutputFormat")
        Me.TextBox69.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox69.Tag = ""
        Me.TextBox69.Text = "=[txtSectionIIITotalRevenuePrior]+[txtSectionIIITotalRevenueCurrent]"
        Me.TextBox69.Top = 3.191!
        Me.TextBox69.Width = 1.165999!
        '
        'Line65
        '
        Me.Line65.Height = 0.1666667!
        Me.Line65.Left = 0.012!
        Me.Line65.LineWeight = 1.0!
        Me.Line65.Name = "Line65"
        Me.Line65.Tag = ""
        Me.Line65.Top = 0.526!
        Me.Line65.Width = 0!
        Me.Line65.X1 = 0.012!
        Me.Line65.X2 = 0.012!
        Me.Line65.Y1 = 0.526!
        Me.Line65.Y2 = 0.6926667!
        '
        'TextBox82
        '
        Me.TextBox82.DataField = "SectionIIIUnrestrictedIncomeOtherDescription"
        Me.TextBox82.Height = 0.198!
        Me.TextBox82.Left = 1.533!
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; white-spa" &
    "ce: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.TextBox82.Tag = ""
        Me.TextBox82.Text = "SectionIIIUnrestrictedIncomeOtherDescription"
        Me.TextBox82.Top = 2.921!
        Me.TextBox82.Width = 3.426667!
        '
        'Line18
        '
        Me.Line18.Height = 0.0002498627!
        Me.Line18.Left = 0.0!
        Me.Line18.LineWeight = 0.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 3.11875!
        Me.Line18.Width = 10.626!
        Me.Line18.X1 = 0.0!
        Me.Line18.X2 = 10.626!
        Me.Line18.Y1 = 3.119!
        Me.Line18.Y2 = 3.11875!
        '
        'Line40
        '
        Me.Line40.Height = 0.0002501011!
        Me.Line40.Left = 0.012!
        Me.Line40.LineWeight = 0.0!
        Me.Line40.Name = "Line40"
        Me.Line40.Tag = ""
        Me.Line40.Top = 2.86775!
        Me.Line40.Width = 10.614!
        Me.Line40.X1 = 0.012!
        Me.Line40.X2 = 10.626!
        Me.Line40.Y1 = 2.868!
        Me.Line40.Y2 = 2.86775!
        '
        'Line64
        '
        Me.Line64.Height = 0.0!
        Me.Line64.Left = 0.012!
        Me.Line64.LineWeight = 0.0!
        Me.Line64.Name = "Line64"
        Me.Line64.Tag = ""
        Me.Line64.Top = 2.286!
        Me.Line64.Width = 10.614!
        Me.Line64.X1 = 0.012!
        Me.Line64.X2 = 10.626!
        Me.Line64.Y1 = 2.286!
        Me.Line64.Y2 = 2.286!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.012!
        Me.Line11.LineWeight = 0.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 1.504!
        Me.Line11.Width = 10.614!
        Me.Line11.X1 = 0.012!
        Me.Line11.X2 = 10.626!
        Me.Line11.Y1 = 1.504!
        Me.Line11.Y2 = 1.504!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.012!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.275!
        Me.Line9.Width = 10.614!
        Me.Line9.X1 = 0.012!
        Me.Line9.X2 = 10.626!
        Me.Line9.Y1 = 1.275!
        Me.Line9.Y2 = 1.275!
        '
        'Line10
        '
        Me.Line10.Height = 0.0002499819!
        Me.Line10.Left = 0.012!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 1.015!
        Me.Line10.Width = 10.614!
        Me.Line10.X1 = 0.012!
        Me.Line10.X2 = 10.626!
        Me.Line10.Y1 = 1.015!
        Me.Line10.Y2 = 1.01525!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.012!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 1.755!
        Me.Line5.Width = 10.614!
        Me.Line5.X1 = 0.012!
        Me.Line5.X2 = 10.626!
        Me.Line5.Y1 = 1.755!
        Me.Line5.Y2 = 1.755!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.012!
        Me.Line8.LineWeight = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.734!
        Me.Line8.Width = 10.614!
        Me.Line8.X1 = 0.012!
        Me.Line8.X2 = 10.626!
        Me.Line8.Y1 = 0.734!
        Me.Line8.Y2 = 0.734!
        '
        'Line6
        '
        Me.Line6.Height = 0.0002501011!
        Me.Line6.Left = 0.012!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 2.60375!
        Me.Line6.Width = 10.614!
        Me.Line6.X1 = 0.012!
        Me.Line6.X2 = 10.626!
        Me.Line6.Y1 = 2.604!
        Me.Line6.Y2 = 2.60375!
        '
        'Line61
        '
        Me.Line61.Height = 0.0002498627!
        Me.Line61.Left = 0.018!
        Me.Line61.LineWeight = 0.0!
        Me.Line61.Name = "Line61"
        Me.Line61.Tag = ""
        Me.Line61.Top = 2.05675!
        Me.Line61.Width = 10.614!
        Me.Line61.X1 = 0.018!
        Me.Line61.X2 = 10.632!
        Me.Line61.Y1 = 2.057!
        Me.Line61.Y2 = 2.05675!
        '
        'Shape11
        '
        Me.Shape11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape11.Height = 0.5259171!
        Me.Shape11.Left = 0.0!
        Me.Shape11.Name = "Shape11"
        Me.Shape11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape11.Tag = ""
        Me.Shape11.Top = 0.0!
        Me.Shape11.Width = 6.569!
        '
        'Shape33
        '
        Me.Shape33.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape33.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape33.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape33.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape33.Height = 4.839!
        Me.Shape33.Left = 3.552!
        Me.Shape33.Name = "Shape33"
        Me.Shape33.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape33.Tag = ""
        Me.Shape33.Top = 0.0!
        Me.Shape33.Width = 1.463!
        '
        'Label6
        '
        Me.Label6.Height = 0.1879997!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.04200001!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Non-Reimbursable  (State Use Only)"
        Me.Label6.Top = 3.891!
        Me.Label6.Width = 1.958333!
        '
        'Shape34
        '
        Me.Shape34.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape34.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape34.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape34.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape34.Height = 4.839!
        Me.Shape34.Left = 6.345!
        Me.Shape34.Name = "Shape34"
        Me.Shape34.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape34.Tag = ""
        Me.Shape34.Top = 0.0!
        Me.Shape34.Width = 1.265!
        '
        'Shape32
        '
        Me.Shape32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape32.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape32.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape32.Height = 4.839!
        Me.Shape32.Left = 5.015!
        Me.Shape32.Name = "Shape32"
        Me.Shape32.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape32.Tag = ""
        Me.Shape32.Top = 0.0!
        Me.Shape32.Width = 1.328667!
        '
        'Shape31
        '
        Me.Shape31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape31.Height = 0.5889998!
        Me.Shape31.Left = 0.0!
        Me.Shape31.Name = "Shape31"
        Me.Shape31.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape31.Tag = ""
        Me.Shape31.Top = 0.0!
        Me.Shape31.Width = 3.552!
        '
        'TextBox11
        '
        Me.TextBox11.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox11.DataField = "SectionIVTotalAdministrativeCostTotal"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 6.418!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char" &
    "-set: 1"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "=[txtSectionIVTotalAdministrativeCostPrior]+[txtSectionIVTotalAdministrativeCostCu" &
    "rrent]"
        Me.TextBox11.Top = 4.371!
        Me.TextBox11.Width = 1.156!
        '
        'TextBox10
        '
        Me.TextBox10.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox10.DataField = "SectionIVTotalAdministrativeCostCurrent"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 5.03!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char" &
    "-set: 1"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "SectionIVTotalAdministrativeCostCurrent"
        Me.TextBox10.Top = 4.371!
        Me.TextBox10.Width = 1.155333!
        '
        'TextBox9
        '
        Me.TextBox9.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox9.DataField = "SectionIVTotalAdministrativeCostPrior"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 3.584!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char" &
    "-set: 1"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "SectionIVTotalAdministrativeCostPrior"
        Me.TextBox9.Top = 4.371!
        Me.TextBox9.Width = 1.302334!
        '
        'Label15
        '
        Me.Label15.Height = 0.1666667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.04333369!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Total Administrative Cost (Included in section above)"
        Me.Label15.Top = 4.371!
        Me.Label15.Width = 3.336666!
        '
        'Label42
        '
        Me.Label42.Height = 0.1979167!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.182!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label42.Tag = ""
        Me.Label42.Text = "Reimbursable Expenses"
        Me.Label42.Top = 0.1300001!
        Me.Label42.Width = 3.338!
        '
        'Label43
        '
        Me.Label43.Height = 0.168!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.04200001!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "1000 Certificated Salaries"
        Me.Label43.Top = 0.8910001!
        Me.Label43.Width = 4.208333!
        '
        'Label44
        '
        Me.Label44.Height = 0.188!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.04300001!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label44.Tag = ""
        Me.Label44.Text = "2000 Classified Salaries"
        Me.Label44.Top = 1.1!
        Me.Label44.Width = 4.208333!
        '
        'Label45
        '
        Me.Label45.Height = 0.1669998!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0.04300001!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label45.Tag = ""
        Me.Label45.Text = "3000 Employee Benefits"
        Me.Label45.Top = 1.392!
        Me.Label45.Width = 4.208333!
        '
        'Label46
        '
        Me.Label46.Height = 0.1979998!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.04300001!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "4000 Books and Supplies"
        Me.Label46.Top = 1.602!
        Me.Label46.Width = 4.208333!
        '
        'Label47
        '
        Me.Label47.Height = 0.1659999!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.04300001!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label47.Tag = ""
        Me.Label47.Text = "5000 Services and Other Operating Expenses"
        Me.Label47.Top = 1.871!
        Me.Label47.Width = 4.208333!
        '
        'Label48
        '
        Me.Label48.Height = 0.1659999!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.04300001!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label48.Tag = ""
        Me.Label48.Text = "6100/6200 Other Approved Capital Outlay"
        Me.Label48.Top = 2.112!
        Me.Label48.Width = 4.208333!
        '
        'Label49
        '
        Me.Label49.Height = 0.1879998!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.04300001!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label49.Tag = ""
        Me.Label49.Text = "6400 New Equipment (program-related)"
        Me.Label49.Top = 2.36!
        Me.Label49.Width = 4.208333!
        '
        'Label50
        '
        Me.Label50.Height = 0.1769998!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.04300001!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label50.Tag = ""
        Me.Label50.Text = "6500 Equipment Replacement (program-related)"
        Me.Label50.Top = 2.632!
        Me.Label50.Width = 4.208333!
        '
        'Label52
        '
        Me.Label52.Height = 0.1769998!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.04300001!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Depreciation or Use Allowance"
        Me.Label52.Top = 2.85!
        Me.Label52.Width = 4.208333!
        '
        'Label53
        '
        Me.Label53.Height = 0.188!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.052!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Start-Up Expenses (service level exemption)"
        Me.Label53.Top = 3.1!
        Me.Label53.Width = 2.375!
        '
        'Label54
        '
        Me.Label54.Height = 0.1769998!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.052!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Indirect Costs  (include in Administrative Cost)"
        Me.Label54.Top = 3.621!
        Me.Label54.Width = 4.302!
        '
        'Label56
        '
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
    End Sub

End Class
