Partial Public Class FENVARIO8501Report
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FENVARIO8501Report))
        '
        'TextBox155
        '
        Me.TextBox155.Text = "SectionIVTotalAdministrativeCostPrior"
        Me.TextBox155.Top = 3.133!
        Me.TextBox155.Width = 1.252!
        '
        'TextBox156
        '
        Me.TextBox156.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox156.DataField = "SectionIVTotalReimbursableExpensesTotal"
        Me.TextBox156.Height = 0.167!
        Me.TextBox156.Left = 6.501!
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.OutputFormat = resources.GetString("TextBox156.OutputFormat")
        Me.TextBox156.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox156.Tag = ""
        Me.TextBox156.Text = "SectionIVTotalReimbursableExpensesTotal"
        Me.TextBox156.Top = 2.945!
        Me.TextBox156.Width = 1.041667!
        '
        'TextBox157
        '
        Me.TextBox157.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox157.DataField = "SectionIVTotalReimbursableExpensesCurrent"
        Me.TextBox157.Height = 0.167!
        Me.TextBox157.Left = 5.229!
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.OutputFormat = resources.GetString("TextBox157.OutputFormat")
        Me.TextBox157.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox157.Tag = ""
        Me.TextBox157.Text = "SectionIVTotalReimbursableExpensesCurrent"
        Me.TextBox157.Top = 2.945!
        Me.TextBox157.Width = 1.041667!
        '
        'TextBox158
        '
        Me.TextBox158.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox158.DataField = "SectionIVTotalReimbursableExpensesPrior"
        Me.TextBox158.Height = 0.167!
        Me.TextBox158.Left = 3.655!
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.OutputFormat = resources.GetString("TextBox158.OutputFormat")
        Me.TextBox158.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox158.Tag = ""
        Me.TextBox158.Text = "SectionIVTotalReimbursableExpensesPrior"
        Me.TextBox158.Top = 2.945!
        Me.TextBox158.Width = 1.252!
        '
        'Line71
        '
        Me.Line71.Height = 0.0009999275!
        Me.Line71.Left = 0!
        Me.Line71.LineWeight = 0.0!
        Me.Line71.Name = "Line71"
        Me.Line71.Tag = ""
        Me.Line71.Top = 3.374!
        Me.Line71.Width = 7.63!
        Me.Line71.X1 = 0.0!
        Me.Line71.X2 = 7.63!
        Me.Line71.Y1 = 3.375!
        Me.Line71.Y2 = 3.374!
        '
        'Label17
        '
        Me.Label17.Height = 0.1560001!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.05200024!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char" &
    "-set: 0"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Direct Payments to Providers"
        Me.Label17.Top = 2.404!
        Me.Label17.Width = 2.832667!
        '
        'TextBox163
        '
        Me.TextBox163.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox163.DataField = "SectionIVDirectPaymentsToProvidersTotal"
        Me.TextBox163.Height = 0.167!
        Me.TextBox163.Left = 6.453!
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.OutputFormat = resources.GetString("TextBox163.OutputFormat")
        Me.TextBox163.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox163.Tag = ""
        Me.TextBox163.Text = "SectionIVDirectPaymentsToProvidersTotal"
        Me.TextBox163.Top = 2.393!
        Me.TextBox163.Width = 1.041667!
        '
        'TextBox164
        '
        Me.TextBox164.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox164.DataField = "SectionIVDirectPaymentsToProvidersCurrent"
        Me.TextBox164.Height = 0.167!
        Me.TextBox164.Left = 5.181001!
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.OutputFormat = resources.GetString("TextBox164.OutputFormat")
        Me.TextBox164.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox164.Tag = ""
        Me.TextBox164.Text = "SectionIVDirectPaymentsToProvidersCurrent"
        Me.TextBox164.Top = 2.393!
        Me.TextBox164.Width = 1.041667!
        '
        'TextBox165
        '
        Me.TextBox165.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox165.DataField = "SectionIVDirectPaymentsToProvidersPrior"
        Me.TextBox165.Height = 0.167!
        Me.TextBox165.Left = 3.607!
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.OutputFormat = resources.GetString("TextBox165.OutputFormat")
        Me.TextBox165.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox165.Tag = ""
        Me.TextBox165.Text = "SectionIVDirectPaymentsToProvidersPrior"
        Me.TextBox165.Top = 2.393!
        Me.TextBox165.Width = 1.252!
        '
        'Shape29
        '
        Me.Shape29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape29.Height = 0.2616666!
        Me.Shape29.Left = 0.012!
        Me.Shape29.LineWeight = 0.0!
        Me.Shape29.Name = "Shape29"
        Me.Shape29.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape29.Tag = ""
        Me.Shape29.Top = 0!
        Me.Shape29.Width = 10.634!
        '
        'Label80
        '
        Me.Label80.Height = 0.1666667!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.0394133!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label80.Tag = ""
        Me.Label80.Text = "TOTAL NON-CERTIFIED DAYS OF ENROLLMENT"
        Me.Label80.Top = 0.04200029!
        Me.Label80.Width = 3.113587!
        '
        'Line7
        '
        Me.Line7.Height = 0.2503333!
        Me.Line7.Left = 3.167!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0!
        Me.Line7.Width = 0!
        Me.Line7.X1 = 3.167!
        Me.Line7.X2 = 3.167!
        Me.Line7.Y1 = 0!
        Me.Line7.Y2 = 0.2503333!
        '
        'txtPriorPeriod
        '
        Me.txtPriorPeriod.DataField = "PriorPeriod"
        Me.txtPriorPeriod.Height = 0.1458333!
        Me.txtPriorPeriod.Left = 3.201!
        Me.txtPriorPeriod.Name = "txtPriorPeriod"
        Me.txtPriorPeriod.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtPriorPeriod.SummaryGroup = "CertifiedHeader"
        Me.txtPriorPeriod.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtPriorPeriod.Tag = ""
        Me.txtPriorPeriod.Text = "PriorPeriod"
        Me.txtPriorPeriod.Top = 0.06299996!
        Me.txtPriorPeriod.Width = 1.421!
        '
        'txtCurrentPeriod
        '
        Me.txtCurrentPeriod.DataField = "DaysOfEnrollment"
        Me.txtCurrentPeriod.Height = 0.1458333!
        Me.txtCurrentPeriod.Left = 4.726!
        Me.txtCurrentPeriod.Name = "txtCurrentPeriod"
        Me.txtCurrentPeriod.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtCurrentPeriod.SummaryGroup = "CertifiedHeader"
        Me.txtCurrentPeriod.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtCurrentPeriod.Tag = ""
        Me.txtCurrentPeriod.Text = "DaysOfEnrollment"
        Me.txtCurrentPeriod.Top = 0.06299996!
        Me.txtCurrentPeriod.Width = 1.459!
        '
        'txtFiscalYear
        '
        Me.txtFiscalYear.DataField = "CumulativeDaysOfEnrollment"
        Me.txtFiscalYear.Height = 0.1458333!
        Me.txtFiscalYear.Left = 6.204999!
        Me.txtFiscalYear.Name = "txtFiscalYear"
        Me.txtFiscalYear.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtFiscalYear.SummaryGroup = "CertifiedHeader"
        Me.txtFiscalYear.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtFiscalYear.Tag = ""
        Me.txtFiscalYear.Text = "CumulativeDaysOfEnrollment"
        Me.txtFiscalYear.Top = 0.06299996!
        Me.txtFiscalYear.Width = 1.479!
        '
        'txtTotal
        '
        Me.txtTotal.DataField = "AdjustedDaysOfEnrollment"
        Me.txtTotal.Height = 0.1666667!
        Me.txtTotal.Left = 9.276!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtTotal.SummaryGroup = "CertifiedHeader"
        Me.txtTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "AdjustedDaysOfEnrollment"
        Me.txtTotal.Top = 0.04200006!
        Me.txtTotal.Width = 1.295!
        '
        'Line17
        '
        Me.Line17.Height = 0.2503331!
        Me.Line17.Left = 4.688!
        Me.Line17.LineWeight = 0.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 0!
        Me.Line17.Width = 0!
        Me.Line17.X1 = 4.688!
        Me.Line17.X2 = 4.688!
        Me.Line17.Y1 = 0!
        Me.Line17.Y2 = 0.2503331!
        '
        'Line19
        '
        Me.Line19.Height = 0.2503331!
        Me.Line19.Left = 6.209!
        Me.Line19.LineWeight = 0.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0!
        Me.Line19.Width = 0!
        Me.Line19.X1 = 6.209!
        Me.Line19.X2 = 6.209!
        Me.Line19.Y1 = 0!
        Me.Line19.Y2 = 0.2503331!
        '
        'Line31
        '
        Me.Line31.Height = 0.2503331!
        Me.Line31.Left = 7.73!
        Me.Line31.LineWeight = 0.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Tag = ""
        Me.Line31.Top = 0!
        Me.Line31.Width = 0!
        Me.Line31.X1 = 7.73!
        Me.Line31.X2 = 7.73!
        Me.Line31.Y1 = 0!
        Me.Line31.Y2 = 0.2503331!
        '
        'Line32
        '
        Me.Line32.Height = 0.2503331!
        Me.Line32.Left = 9.243!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0!
        Me.Line32.Width = 0!
        Me.Line32.X1 = 9.243!
        Me.Line32.X2 = 9.243!
        Me.Line32.Y1 = 0!
        Me.Line32.Y2 = 0.2503331!
        '
        'TextBox154
        '
        Me.TextBox154.DataField = "Section"
        Me.TextBox154.Height = 0.1666667!
        Me.TextBox154.Left = 2.618!
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Style = "background-color: #CCFFFF; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.TextBox154.Tag = ""
        Me.TextBox154.Text = "Section"
        Me.TextBox154.Top = 0.04200006!
        Me.TextBox154.Visible = False
        Me.TextBox154.Width = 0.369!
        '
        'TextBox159
        '
        Me.TextBox159.Height = 0.1458333!
        Me.TextBox159.Left = 7.726!
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox159.Tag = ""
        Me.TextBox159.Text = "N/A"
        Me.TextBox159.Top = 0.04200006!
        Me.TextBox159.Width = 1.479!
        '
        'DaysOfAttendanceHeader
        '
        Me.DaysOfAttendanceHeader.Height = 0.0!
        Me.DaysOfAttendanceHeader.Name = "DaysOfAttendanceHeader"
        '
        'DaysOfAttendanceFooter
        '
        Me.DaysOfAttendanceFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPriorPeriodDaysOfAttendance, Me.txtCurrentDaysOfAttendance, Me.txtDaysOfAttendanceC, Me.Line1164, Me.Line1166, Me.Line1168, Me.Line1169, Me.Label1172, Me.TextBox161, Me.Line38, Me.Line39, Me.Line41, Me.TextBox162, Me.Line43, Me.Line57})
        Me.DaysOfAttendanceFooter.Height = 0.22!
        Me.DaysOfAttendanceFooter.Name = "DaysOfAttendanceFooter"
        Me.DaysOfAttendanceFooter.Visible = False
        '
        'txtPriorPeriodDaysOfAttendance
        '
        Me.txtPriorPeriodDaysOfAttendance.DataField = "PriorPeriodDaysOfAttendance"
        Me.txtPriorPeriodDaysOfAttendance.Height = 0.1458333!
        Me.txtPriorPeriodDaysOfAttendance.Left = 3.23!
        Me.txtPriorPeriodDaysOfAttendance.Name = "txtPriorPeriodDaysOfAttendance"
        Me.txtPriorPeriodDaysOfAttendance.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtPriorPeriodDaysOfAttendance.Tag = ""
        Me.txtPriorPeriodDaysOfAttendance.Text = "PriorPeriodDaysOfAttendance"
        Me.txtPriorPeriodDaysOfAttendance.Top = 0.04166668!
        Me.txtPriorPeriodDaysOfAttendance.Width = 1.416!
        '
        'txtCurrentDaysOfAttendance
        '
        Me.txtCurrentDaysOfAttendance.DataField = "CurrentDaysOfAttendance"
        Me.txtCurrentDaysOfAttendance.Height = 0.1458333!
        Me.txtCurrentDaysOfAttendance.Left = 4.757!
        Me.txtCurrentDaysOfAttendance.Name = "txtCurrentDaysOfAttendance"
        Me.txtCurrentDaysOfAttendance.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtCurrentDaysOfAttendance.Tag = ""
        Me.txtCurrentDaysOfAttendance.Text = "CurrentDaysOfAttendance"
        Me.txtCurrentDaysOfAttendance.Top = 0.04166668!
        Me.txtCurrentDaysOfAttendance.Width = 1.452!
        '
        'txtDaysOfAttendanceC
        '
        Me.txtDaysOfAttendanceC.DataField = "CumulativeDaysOfAttendance"
        Me.txtDaysOfAttendanceC.Height = 0.1458333!
        Me.txtDaysOfAttendanceC.Left = 6.229!
        Me.txtDaysOfAttendanceC.Name = "txtDaysOfAttendanceC"
        Me.txtDaysOfAttendanceC.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtDaysOfAttendanceC.Tag = ""
        Me.txtDaysOfAttendanceC.Text = "CumulativeDaysOfAttendance"
        Me.txtDaysOfAttendanceC.Top = 0.04166668!
        Me.txtDaysOfAttendanceC.Width = 1.479!
        '
        'Line1164
        '
        Me.Line1164.Height = 0.2083333!
        Me.Line1164.Left = 0!
        Me.Line1164.LineWeight = 0.0!
        Me.Line1164.Name = "Line1164"
        Me.Line1164.Tag = ""
        Me.Line1164.Top = 0!
        Me.Line1164.Width = 0!
        Me.Line1164.X1 = 0!
        Me.Line1164.X2 = 0!
        Me.Line1164.Y1 = 0!
        Me.Line1164.Y2 = 0.2083333!
        '
        'Line1166
        '
        Me.Line1166.Height = 0.2083333!
        Me.Line1166.Left = 3.167!
        Me.Line1166.LineWeight = 0.0!
        Me.Line1166.Name = "Line1166"
        Me.Line1166.Tag = ""
        Me.Line1166.Top = 0!
        Me.Line1166.Width = 0!
        Me.Line1166.X1 = 3.167!
        Me.Line1166.X2 = 3.167!
        Me.Line1166.Y1 = 0!
        Me.Line1166.Y2 = 0.2083333!
        '
        'Line1168
        '
        Me.Line1168.Height = 0.2083333!
        Me.Line1168.Left = 4.688!
        Me.Line1168.LineWeight = 0.0!
        Me.Line1168.Name = "Line1168"
        Me.Line1168.Tag = ""
        Me.Line1168.Top = 0!
        Me.Line1168.Width = 0!
        Me.Line1168.X1 = 4.688!
        Me.Line1168.X2 = 4.688!
        Me.Line1168.Y1 = 0!
        Me.Line1168.Y2 = 0.2083333!
        '
        'Line1169
        '
        Me.Line1169.Height = 0.2083333!
        Me.Line1169.Left = 6.209!
        Me.Line1169.LineWeight = 0.0!
        Me.Line1169.Name = "Line1169"
        Me.Line1169.Tag = ""
        Me.Line1169.Top = 0!
        Me.Line1169.Width = 0!
        Me.Line1169.X1 = 6.209!
        Me.Line1169.X2 = 6.209!
        Me.Line1169.Y1 = 0!
        Me.Line1169.Y2 = 0.2083333!
        '
        'Label1172
        '
        Me.Label1172.Height = 0.15625!
        Me.Label1172.HyperLink = Nothing
        Me.Label1172.Left = 0.03100002!
        Me.Label1172.Name = "Label1172"
        Me.Label1172.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label1172.Tag = ""
        Me.Label1172.Text = "DAYS OF ATTENDANCE"
        Me.Label1172.Top = 0.031!
        Me.Label1172.Width = 2.5!
        '
        'TextBox161
        '
        Me.TextBox161.Height = 0.1666667!
        Me.TextBox161.Left = 9.335001!
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox161.Tag = ""
        Me.TextBox161.Text = "N\A"
        Me.TextBox161.Top = 0!
        Me.TextBox161.Width = 1.283!
        '
        'Line38
        '
        Me.Line38.Height = 0.2083333!
        Me.Line38.Left = 7.73!
        Me.Line38.LineWeight = 0.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Tag = ""
        Me.Line38.Top = 0!
        Me.Line38.Width = 0!
        Me.Line38.X1 = 7.73!
        Me.Line38.X2 = 7.73!
        Me.Line38.Y1 = 0!
        Me.Line38.Y2 = 0.2083333!
        '
        'Line39
        '
        Me.Line39.Height = 0.2083333!
        Me.Line39.Left = 10.632!
        Me.Line39.LineWeight = 0.0!
        Me.Line39.Name = "Line39"
        Me.Line39.Tag = ""
        Me.Line39.Top = 0!
        Me.Line39.Width = 0!
        Me.Line39.X1 = 10.632!
        Me.Line39.X2 = 10.632!
        Me.Line39.Y1 = 0!
        Me.Line39.Y2 = 0.2083333!
        '
        'Line41
        '
        Me.Line41.Height = 0.208!
        Me.Line41.Left = 9.243!
        Me.Line41.LineWeight = 0.0!
        Me.Line41.Name = "Line41"
        Me.Line41.Tag = ""
        Me.Line41.Top = 0!
        Me.Line41.Width = 0!
        Me.Line41.X1 = 9.243!
        Me.Line41.X2 = 9.243!
        Me.Line41.Y1 = 0!
        Me.Line41.Y2 = 0.208!
        '
        'TextBox162
        '
        Me.TextBox162.Height = 0.1458333!
        Me.TextBox162.Left = 7.789!
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox162.Tag = ""
        Me.TextBox162.Text = "N/A"
        Me.TextBox162.Top = 0!
        Me.TextBox162.Width = 1.354!
        '
        'Line43
        '
        Me.Line43.Height = 0!
        Me.Line43.Left = 0.012!
        Me.Line43.LineWeight = 0.0!
        Me.Line43.Name = "Line43"
        Me.Line43.Tag = ""
        Me.Line43.Top = 0.208!
        Me.Line43.Width = 10.628!
        Me.Line43.X1 = 0.012!
        Me.Line43.X2 = 10.64!
        Me.Line43.Y1 = 0.208!
        Me.Line43.Y2 = 0.208!
        '
        'Line57
        '
        Me.Line57.Height = 0.2291666!
        Me.Line57.Left = 0.012!
        Me.Line57.LineWeight = 0.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Tag = ""
        Me.Line57.Top = 0!
        Me.Line57.Width = 0!
        Me.Line57.X1 = 0.012!
        Me.Line57.X2 = 0.012!
        Me.Line57.Y1 = 0!
        Me.Line57.Y2 = 0.2291666!
        '
        'DaysOfOperationHeader
        '
        Me.DaysOfOperationHeader.Height = 0.0!
        Me.DaysOfOperationHeader.Name = "DaysOfOperationHeader"
        '
        'DaysOfOperationFooter
        '
        Me.DaysOfOperationFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDaysOfOperationC, Me.txtCurrentDaysOfOperation, Me.txtPriorDaysOfOperation, Me.Line1152, Me.Line1154, Me.Line1156, Me.Line1157, Me.Label1160, Me.TextBox83, Me.Line3, Me.Line33, Me.Line36, Me.TextBox160, Me.Line42, Me.Line50})
        Me.DaysOfOperationFooter.Height = 0.21875!
        Me.DaysOfOperationFooter.Name = "DaysOfOperationFooter"
        Me.DaysOfOperationFooter.Visible = False
        '
        'txtDaysOfOperationC
        '
        Me.txtDaysOfOperationC.DataField = "CumulativeDaysOfOperation"
        Me.txtDaysOfOperationC.Height = 0.1458333!
        Me.txtDaysOfOperationC.Left = 6.229!
        Me.txtDaysOfOperationC.Name = "txtDaysOfOperationC"
        Me.txtDaysOfOperationC.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtDaysOfOperationC.Tag = ""
        Me.txtDaysOfOperationC.Text = "CumulativeDaysOfOperation"
        Me.txtDaysOfOperationC.Top = 0!
        Me.txtDaysOfOperationC.Width = 1.479!
        '
        'txtCurrentDaysOfOperation
        '
        Me.txtCurrentDaysOfOperation.DataField = "CurrentDaysOfOperation"
        Me.txtCurrentDaysOfOperation.Height = 0.1458333!
        Me.txtCurrentDaysOfOperation.Left = 4.757!
        Me.txtCurrentDaysOfOperation.Name = "txtCurrentDaysOfOperation"
        Me.txtCurrentDaysOfOperation.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtCurrentDaysOfOperation.Tag = ""
        Me.txtCurrentDaysOfOperation.Text = "CurrentDaysOfOperation"
        Me.txtCurrentDaysOfOperation.Top = 0!
        Me.txtCurrentDaysOfOperation.Width = 1.452!
        '
        'txtPriorDaysOfOperation
        '
        Me.txtPriorDaysOfOperation.DataField = "PriorPeriodDaysOfOperation"
        Me.txtPriorDaysOfOperation.Height = 0.1458333!
        Me.txtPriorDaysOfOperation.Left = 3.23!
        Me.txtPriorDaysOfOperation.Name = "txtPriorDaysOfOperation"
        Me.txtPriorDaysOfOperation.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtPriorDaysOfOperation.Tag = ""
        Me.txtPriorDaysOfOperation.Text = "+"
        Me.txtPriorDaysOfOperation.Top = 0!
        Me.txtPriorDaysOfOperation.Width = 1.416!
        '
        'Line1152
        '
        Me.Line1152.Height = 0.2083333!
        Me.Line1152.Left = 0!
        Me.Line1152.LineWeight = 0.0!
        Me.Line1152.Name = "Line1152"
        Me.Line1152.Tag = ""
        Me.Line1152.Top = 0!
        Me.Line1152.Width = 0!
        Me.Line1152.X1 = 0!
        Me.Line1152.X2 = 0!
        Me.Line1152.Y1 = 0!
        Me.Line1152.Y2 = 0.2083333!
        '
        'Line1154
        '
        Me.Line1154.Height = 0.2083333!
        Me.Line1154.Left = 3.167!
        Me.Line1154.LineWeight = 0.0!
        Me.Line1154.Name = "Line1154"
        Me.Line1154.Tag = ""
        Me.Line1154.Top = 0!
        Me.Line1154.Width = 0!
        Me.Line1154.X1 = 3.167!
        Me.Line1154.X2 = 3.167!
        Me.Line1154.Y1 = 0!
        Me.Line1154.Y2 = 0.2083333!
        '
        'Line1156
        '
        Me.Line1156.Height = 0.2083333!
        Me.Line1156.Left = 4.688!
        Me.Line1156.LineWeight = 0.0!
        Me.Line1156.Name = "Line1156"
        Me.Line1156.Tag = ""
        Me.Line1156.Top = 0!
        Me.Line1156.Width = 0!
        Me.Line1156.X1 = 4.688!
        Me.Line1156.X2 = 4.688!
        Me.Line1156.Y1 = 0!
        Me.Line1156.Y2 = 0.2083333!
        '
        'Line1157
        '
        Me.Line1157.Height = 0.2083333!
        Me.Line1157.Left = 6.209!
        Me.Line1157.LineWeight = 0.0!
        Me.Line1157.Name = "Line1157"
        Me.Line1157.Tag = ""
        Me.Line1157.Top = 0!
        Me.Line1157.Width = 0!
        Me.Line1157.X1 = 6.209!
        Me.Line1157.X2 = 6.209!
        Me.Line1157.Y1 = 0!
        Me.Line1157.Y2 = 0.2083333!
        '
        'Label1160
        '
        Me.Label1160.Height = 0.15625!
        Me.Label1160.HyperLink = Nothing
        Me.Label1160.Left = 0.03000009!
        Me.Label1160.Name = "Label1160"
        Me.Label1160.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label1160.Tag = ""
        Me.Label1160.Text = "DAYS OF OPERATION"
        Me.Label1160.Top = 0.031!
        Me.Label1160.Width = 2.5!
        '
        'TextBox83
        '
        Me.TextBox83.Height = 0.1666667!
        Me.TextBox83.Left = 9.310001!
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox83.Tag = ""
        Me.TextBox83.Text = "N\A"
        Me.TextBox83.Top = 0!
        Me.TextBox83.Width = 1.283!
        '
        'Line3
        '
        Me.Line3.Height = 0.2083333!
        Me.Line3.Left = 7.73!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0!
        Me.Line3.Width = 0!
        Me.Line3.X1 = 7.73!
        Me.Line3.X2 = 7.73!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 0.2083333!
        '
        'Line33
        '
        Me.Line33.Height = 0.2083333!
        Me.Line33.Left = 10.632!
        Me.Line33.LineWeight = 0.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 0!
        Me.Line33.Width = 0!
        Me.Line33.X1 = 10.632!
        Me.Line33.X2 = 10.632!
        Me.Line33.Y1 = 0!
        Me.Line33.Y2 = 0.2083333!
        '
        'Line36
        '
        Me.Line36.Height = 0.208!
        Me.Line36.Left = 9.243!
        Me.Line36.LineWeight = 0.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Tag = ""
        Me.Line36.Top = 0!
        Me.Line36.Width = 0!
        Me.Line36.X1 = 9.243!
        Me.Line36.X2 = 9.243!
        Me.Line36.Y1 = 0!
        Me.Line36.Y2 = 0.208!
        '
        'TextBox160
        '
        Me.TextBox160.Height = 0.1458333!
        Me.TextBox160.Left = 7.789001!
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox160.Tag = ""
        Me.TextBox160.Text = "N/A"
        Me.TextBox160.Top = 0!
        Me.TextBox160.Width = 1.354!
        '
        'Line42
        '
        Me.Line42.Height = 0!
        Me.Line42.Left = 0.012!
        Me.Line42.LineWeight = 0.0!
        Me.Line42.Name = "Line42"
        Me.Line42.Tag = ""
        Me.Line42.Top = 0.208!
        Me.Line42.Width = 10.625!
        Me.Line42.X1 = 0.012!
        Me.Line42.X2 = 10.637!
        Me.Line42.Y1 = 0.208!
        Me.Line42.Y2 = 0.208!
        '
        'Line50
        '
        Me.Line50.Height = 0.2!
        Me.Line50.Left = 0.012!
        Me.Line50.LineWeight = 0.0!
        Me.Line50.Name = "Line50"
        Me.Line50.Tag = ""
        Me.Line50.Top = 0!
        Me.Line50.Width = 0!
        Me.Line50.X1 = 0.012!
        Me.Line50.X2 = 0.012!
        Me.Line50.Y1 = 0!
        Me.Line50.Y2 = 0.2!
        '
        'DaysOfEnrollmentHeader
        '
        Me.DaysOfEnrollmentHeader.Height = 0.0!
        Me.DaysOfEnrollmentHeader.Name = "DaysOfEnrollmentHeader"
        '
        'DaysOfEnrollmentFooter
        '
        Me.DaysOfEnrollmentFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTotalDaysOfEnrollmentPrior, Me.txtTotalDaysOfEnrollmentCurrent, Me.txtTotalDaysOfEnrollmentCumulative, Me.txtTotalDaysOfEnrollmentAdjusted, Me.Line1129, Me.Line1131, Me.Line1133, Me.Line1134, Me.Line1135, Me.Line1136, Me.Label1137, Me.Line1, Me.TextBox2, Me.Line2, Me.Line45})
        Me.DaysOfEnrollmentFooter.Height = 0.22!
        Me.DaysOfEnrollmentFooter.Name = "DaysOfEnrollmentFooter"
        Me.DaysOfEnrollmentFooter.Visible = False
        '
        'txtTotalDaysOfEnrollmentPrior
        '
        Me.txtTotalDaysOfEnrollmentPrior.DataField = "PriorPeriod"
        Me.txtTotalDaysOfEnrollmentPrior.Height = 0.1458333!
        Me.txtTotalDaysOfEnrollmentPrior.Left = 3.23!
        Me.txtTotalDaysOfEnrollmentPrior.Name = "txtTotalDaysOfEnrollmentPrior"
        Me.txtTotalDaysOfEnrollmentPrior.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtTotalDaysOfEnrollmentPrior.SummaryGroup = "CertifiedHeader"
        Me.txtTotalDaysOfEnrollmentPrior.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtTotalDaysOfEnrollmentPrior.Tag = ""
        Me.txtTotalDaysOfEnrollmentPrior.Text = "PriorPeriod"
        Me.txtTotalDaysOfEnrollmentPrior.Top = 0!
        Me.txtTotalDaysOfEnrollmentPrior.Width = 1.416!
        '
        'txtTotalDaysOfEnrollmentCurrent
        '
        Me.txtTotalDaysOfEnrollmentCurrent.DataField = "DaysOfEnrollment"
        Me.txtTotalDaysOfEnrollmentCurrent.Height = 0.1458333!
        Me.txtTotalDaysOfEnrollmentCurrent.Left = 4.757!
        Me.txtTotalDaysOfEnrollmentCurrent.Name = "txtTotalDaysOfEnrollmentCurrent"
        Me.txtTotalDaysOfEnrollmentCurrent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtTotalDaysOfEnrollmentCurrent.SummaryGroup = "CertifiedHeader"
        Me.txtTotalDaysOfEnrollmentCurrent.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtTotalDaysOfEnrollmentCurrent.Tag = ""
        Me.txtTotalDaysOfEnrollmentCurrent.Text = "DaysOfEnrollment"
        Me.txtTotalDaysOfEnrollmentCurrent.Top = 0!
        Me.txtTotalDaysOfEnrollmentCurrent.Width = 1.452!
        '
        'txtTotalDaysOfEnrollmentCumulative
        '
        Me.txtTotalDaysOfEnrollmentCumulative.DataField = "CumulativeDaysOfEnrollment"
        Me.txtTotalDaysOfEnrollmentCumulative.Height = 0.1458333!
        Me.txtTotalDaysOfEnrollmentCumulative.Left = 6.229!
        Me.txtTotalDaysOfEnrollmentCumulative.Name = "txtTotalDaysOfEnrollmentCumulative"
        Me.txtTotalDaysOfEnrollmentCumulative.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtTotalDaysOfEnrollmentCumulative.SummaryGroup = "CertifiedHeader"
        Me.txtTotalDaysOfEnrollmentCumulative.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtTotalDaysOfEnrollmentCumulative.Tag = ""
        Me.txtTotalDaysOfEnrollmentCumulative.Text = "CumulativeDaysOfEnrollment"
        Me.txtTotalDaysOfEnrollmentCumulative.Top = 0!
        Me.txtTotalDaysOfEnrollmentCumulative.Width = 1.479!
        '
        'txtTotalDaysOfEnrollmentAdjusted
        '
        Me.txtTotalDaysOfEnrollmentAdjusted.DataField = "AdjustedDaysOfEnrollment"
        Me.txtTotalDaysOfEnrollmentAdjusted.Height = 0.1666667!
        Me.txtTotalDaysOfEnrollmentAdjusted.Left = 9.312!
        Me.txtTotalDaysOfEnrollmentAdjusted.Name = "txtTotalDaysOfEnrollmentAdjusted"
        Me.txtTotalDaysOfEnrollmentAdjusted.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtTotalDaysOfEnrollmentAdjusted.SummaryGroup = "CertifiedHeader"
        Me.txtTotalDaysOfEnrollmentAdjusted.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtTotalDaysOfEnrollmentAdjusted.Tag = ""
        Me.txtTotalDaysOfEnrollmentAdjusted.Text = "AdjustedDaysOfEnrollment"
        Me.txtTotalDaysOfEnrollmentAdjusted.Top = 0!
        Me.txtTotalDaysOfEnrollmentAdjusted.Width = 1.283!
        '
        'Line1129
        '
        Me.Line1129.Height = 0.2083333!
        Me.Line1129.Left = 0!
        Me.Line1129.LineWeight = 0.0!
        Me.Line1129.Name = "Line1129"
        Me.Line1129.Tag = ""
        Me.Line1129.Top = 0!
        Me.Line1129.Width = 0!
        Me.Line1129.X1 = 0!
        Me.Line1129.X2 = 0!
        Me.Line1129.Y1 = 0!
        Me.Line1129.Y2 = 0.2083333!
        '
        'Line1131
        '
        Me.Line1131.Height = 0.2083333!
        Me.Line1131.Left = 3.167!
        Me.Line1131.LineWeight = 0.0!
        Me.Line1131.Name = "Line1131"
        Me.Line1131.Tag = ""
        Me.Line1131.Top = 0!
        Me.Line1131.Width = 0!
        Me.Line1131.X1 = 3.167!
        Me.Line1131.X2 = 3.167!
        Me.Line1131.Y1 = 0!
        Me.Line1131.Y2 = 0.2083333!
        '
        'Line1133
        '
        Me.Line1133.Height = 0.2083333!
        Me.Line1133.Left = 4.688!
        Me.Line1133.LineWeight = 0.0!
        Me.Line1133.Name = "Line1133"
        Me.Line1133.Tag = ""
        Me.Line1133.Top = 0!
        Me.Line1133.Width = 0!
        Me.Line1133.X1 = 4.688!
        Me.Line1133.X2 = 4.688!
        Me.Line1133.Y1 = 0!
        Me.Line1133.Y2 = 0.2083333!
        '
        'Line1134
        '
        Me.Line1134.Height = 0.2083333!
        Me.Line1134.Left = 6.209!
        Me.Line1134.LineWeight = 0.0!
        Me.Line1134.Name = "Line1134"
        Me.Line1134.Tag = ""
        Me.Line1134.Top = 1.490116E-08!
        Me.Line1134.Width = 0!
        Me.Line1134.X1 = 6.209!
        Me.Line1134.X2 = 6.209!
        Me.Line1134.Y1 = 1.490116E-08!
        Me.Line1134.Y2 = 0.2083333!
        '
        'Line1135
        '
        Me.Line1135.Height = 0.2083333!
        Me.Line1135.Left = 7.73!
        Me.Line1135.LineWeight = 0.0!
        Me.Line1135.Name = "Line1135"
        Me.Line1135.Tag = ""
        Me.Line1135.Top = 0!
        Me.Line1135.Width = 0!
        Me.Line1135.X1 = 7.73!
        Me.Line1135.X2 = 7.73!
        Me.Line1135.Y1 = 0!
        Me.Line1135.Y2 = 0.2083333!
        '
        'Line1136
        '
        Me.Line1136.Height = 0.2083333!
        Me.Line1136.Left = 10.634!
        Me.Line1136.LineWeight = 0.0!
        Me.Line1136.Name = "Line1136"
        Me.Line1136.Tag = ""
        Me.Line1136.Top = 0!
        Me.Line1136.Width = 0!
        Me.Line1136.X1 = 10.634!
        Me.Line1136.X2 = 10.634!
        Me.Line1136.Y1 = 0!
        Me.Line1136.Y2 = 0.2083333!
        '
        'Label1137
        '
        Me.Label1137.Height = 0.15625!
        Me.Label1137.HyperLink = Nothing
        Me.Label1137.Left = 0.03000009!
        Me.Label1137.Name = "Label1137"
        Me.Label1137.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label1137.Tag = ""
        Me.Label1137.Text = "TOTAL DAYS OF ENROLLMENT"
        Me.Label1137.Top = 0!
        Me.Label1137.Width = 2.5!
        '
        'Line1
        '
        Me.Line1.Height = 0.208!
        Me.Line1.Left = 9.243!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0!
        Me.Line1.Width = 0!
        Me.Line1.X1 = 9.243!
        Me.Line1.X2 = 9.243!
        Me.Line1.Y1 = 0!
        Me.Line1.Y2 = 0.208!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1458333!
        Me.TextBox2.Left = 7.791!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "N/A"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 1.354!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.012!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.208!
        Me.Line2.Width = 10.625!
        Me.Line2.X1 = 0.012!
        Me.Line2.X2 = 10.637!
        Me.Line2.Y1 = 0.208!
        Me.Line2.Y2 = 0.208!
        '
        'Line45
        '
        Me.Line45.Height = 0.22!
        Me.Line45.Left = 0.012!
        Me.Line45.LineWeight = 0.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 0!
        Me.Line45.Width = 0!
        Me.Line45.X1 = 0.012!
        Me.Line45.X2 = 0.012!
        Me.Line45.Y1 = 0!
        Me.Line45.Y2 = 0.22!
        '
        'NonCertifiedDaysOfEnrollmentHeader
        '
        Me.NonCertifiedDaysOfEnrollmentHeader.Height = 0.0!
        Me.NonCertifiedDaysOfEnrollmentHeader.Name = "NonCertifiedDaysOfEnrollmentHeader"
        '
        'NonCertifiedDaysOfEnrollmentFooter
        '
        Me.NonCertifiedDaysOfEnrollmentFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape29, Me.txtTotal, Me.TextBox159, Me.Label80, Me.Line7, Me.txtPriorPeriod, Me.txtCurrentPeriod, Me.txtFiscalYear, Me.Line17, Me.Line19, Me.Line31, Me.Line32, Me.TextBox154, Me.TextBox1})
        Me.NonCertifiedDaysOfEnrollmentFooter.Height = 0.2720833!
        Me.NonCertifiedDaysOfEnrollmentFooter.Name = "NonCertifiedDaysOfEnrollmentFooter"
        Me.NonCertifiedDaysOfEnrollmentFooter.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Certified"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 1.85!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: #CCFFFF; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Certified"
    End Sub
End Class
