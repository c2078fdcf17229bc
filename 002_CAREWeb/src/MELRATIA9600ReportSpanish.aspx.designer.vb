Imports System
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class MELRATIA9600ReportSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "ActiveReport Designer generated code"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MELRATIA9600ReportSpanish))
        Me.Label187.Width = 2.583333!
        Me.Label38.Height = 0.1863333!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label38.Tag = "Display=Monthly"
        Me.Label38.Text = "130 o más horas por mes "
        Me.Label38.Top = 0.7479999!
        Me.Label38.Width = 1.698!
        Me.lblPTCheckMonthly.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPTCheckMonthly.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPTCheckMonthly.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPTCheckMonthly.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPTCheckMonthly.Height = 0.4166667!
        Me.lblPTCheckMonthly.HyperLink = Nothing
        Me.lblPTCheckMonthly.Left = 0!
        Me.lblPTCheckMonthly.Name = "lblPTCheckMonthly"
        Me.lblPTCheckMonthly.Style = "color: Black; font-weight: bold; text-align: left"
        Me.lblPTCheckMonthly.Tag = "Display=Monthly"
        Me.lblPTCheckMonthly.Text = ""
        Me.lblPTCheckMonthly.Top = 0.937!
        Me.lblPTCheckMonthly.Width = 1.74!
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.375!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.583333!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label9.Tag = "Display=Daily"
        Me.Label9.Text = ""
        Me.Label9.Top = 0.5833333!
        Me.Label9.Width = 2.75!
        Me.Label188.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label188.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label188.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label188.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label188.Height = 0.375!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 0!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label188.Tag = "Display=Daily"
        Me.Label188.Text = "B.Cargo por hora (si lo hubiera)"
        Me.Label188.Top = 0.9583333!
        Me.Label188.Width = 2.583333!
        Me.lblPartTimeMonthly.Height = 0.1466668!
        Me.lblPartTimeMonthly.HyperLink = Nothing
        Me.lblPartTimeMonthly.Left = 0.2430556!
        Me.lblPartTimeMonthly.Name = "lblPartTimeMonthly"
        Me.lblPartTimeMonthly.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblPartTimeMonthly.Tag = "Display=Monthly"
        Me.lblPartTimeMonthly.Text = "Medio tiempo"
        Me.lblPartTimeMonthly.Top = 0.9783332!
        Me.lblPartTimeMonthly.Width = 1.454944!
        Me.lblSpecificsFTMonthly.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSpecificsFTMonthly.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSpecificsFTMonthly.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSpecificsFTMonthly.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSpecificsFTMonthly.Height = 0.4166667!
        Me.lblSpecificsFTMonthly.HyperLink = Nothing
        Me.lblSpecificsFTMonthly.Left = 3.042!
        Me.lblSpecificsFTMonthly.Name = "lblSpecificsFTMonthly"
        Me.lblSpecificsFTMonthly.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.lblSpecificsFTMonthly.Tag = "Display=Monthly"
        Me.lblSpecificsFTMonthly.Text = "Detalles:"
        Me.lblSpecificsFTMonthly.Top = 0.52!
        Me.lblSpecificsFTMonthly.Width = 4.957667!
        Me.Label138.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Height = 0.25!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 0!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "background-color: Silver; color: Black; font-weight: bold; text-align: left"
        Me.Label138.Tag = ""
        Me.Label138.Text = " Sección VI.  Cuotas familiares "
        Me.Label138.Top = 0!
        Me.Label138.Width = 8.0!
        Me.Label186.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label186.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label186.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label186.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label186.Height = 0.3333333!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 0!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label186.Tag = "Display=Daily"
        Me.Label186.Text = "Tipo de cargo"
        Me.Label186.Top = 0.25!
        Me.Label186.Width = 2.583!
        Me.Label139.Height = 0.1666667!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 2.063!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label139.Tag = ""
        Me.Label139.Text = "(Consulte la tabla de cuotas familiares vigentes del ZENROVEX)."
        Me.Label139.Top = 0.042!
        Me.Label139.Width = 3.229!
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.3333333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.583333!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label1.Tag = "Display=Daily"
        Me.Label1.Text = "Tiempo Completo"
        Me.Label1.Top = 0.25!
        Me.Label1.Width = 2.75!
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.3333333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.333333!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label2.Tag = "Display=Daily"
        Me.Label2.Text = "Medio Tiempo"
        Me.Label2.Top = 0.25!
        Me.Label2.Width = 2.666667!
        Me.txtFTFeeDaily.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFTFeeDaily.DataField = "FTFee"
        Me.txtFTFeeDaily.Height = 0.1666667!
        Me.txtFTFeeDaily.Left = 2.666667!
        Me.txtFTFeeDaily.Name = "txtFTFeeDaily"
        Me.txtFTFeeDaily.OutputFormat = "$#,##0.00"
        Me.txtFTFeeDaily.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" &
    "do-char-set: 1"
        Me.txtFTFeeDaily.Tag = "Display=Daily"
        Me.txtFTFeeDaily.Text = "FTFee"
        Me.txtFTFeeDaily.Top = 0.75!
        Me.txtFTFeeDaily.Width = 2.583333!
        Me.Label189.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label189.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label189.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label189.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label189.Height = 0.375!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 2.583333!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label189.Tag = "Display=Daily"
        Me.Label189.Text = ""
        Me.Label189.Top = 0.9583333!
        Me.Label189.Width = 2.75!
        Me.txtFTFeeHourly.Height = 0.1666667!
        Me.txtFTFeeHourly.Left = 2.666667!
        Me.txtFTFeeHourly.Name = "txtFTFeeHourly"
        Me.txtFTFeeHourly.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: center"
        Me.txtFTFeeHourly.Tag = "Display=Daily"
        Me.txtFTFeeHourly.Text = Nothing
        Me.txtFTFeeHourly.Top = 1.125!
        Me.txtFTFeeHourly.Width = 2.583333!
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.375!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.333333!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label13.Tag = "Display=Daily"
        Me.Label13.Text = ""
        Me.Label13.Top = 0.5833333!
        Me.Label13.Width = 2.666667!
        Me.txtPTFeeDaily.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPTFeeDaily.DataField = "PTFee"
        Me.txtPTFeeDaily.Height = 0.1666667!
        Me.txtPTFeeDaily.Left = 5.416667!
        Me.txtPTFeeDaily.Name = "txtPTFeeDaily"
        Me.txtPTFeeDaily.OutputFormat = "$#,##0.00"
        Me.txtPTFeeDaily.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" &
    "do-char-set: 1"
        Me.txtPTFeeDaily.Tag = "Display=Daily"
        Me.txtPTFeeDaily.Text = "PTFee"
        Me.txtPTFeeDaily.Top = 0.75!
        Me.txtPTFeeDaily.Width = 2.541667!
        Me.Label190.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Height = 0.375!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 5.333333!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label190.Tag = "Display=Daily"
        Me.Label190.Text = ""
        Me.Label190.Top = 0.9583333!
        Me.Label190.Width = 2.666667!
        Me.txtPTFeeHourly.Height = 0.1666667!
        Me.txtPTFeeHourly.Left = 5.416667!
        Me.txtPTFeeHourly.Name = "txtPTFeeHourly"
        Me.txtPTFeeHourly.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: center"
        Me.txtPTFeeHourly.Tag = "Display=Daily"
        Me.txtPTFeeHourly.Text = Nothing
        Me.txtPTFeeHourly.Top = 1.125!
        Me.txtPTFeeHourly.Width = 2.541667!
        Me.txtRateTypeCode.DataField = "RateTypeCode"
        Me.txtRateTypeCode.Height = 0.1666667!
        Me.txtRateTypeCode.Left = 7.25!
        Me.txtRateTypeCode.Name = "txtRateTypeCode"
        Me.txtRateTypeCode.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: bold; text" &
    "-align: center"
        Me.txtRateTypeCode.Tag = ""
        Me.txtRateTypeCode.Text = "RateTypeCode"
        Me.txtRateTypeCode.Top = 0!
        Me.txtRateTypeCode.Visible = False
        Me.txtRateTypeCode.Width = 0.625!
        Me.lblFTFeeMonthly.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFTFeeMonthly.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFTFeeMonthly.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFTFeeMonthly.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFTFeeMonthly.Height = 0.4166667!
        Me.lblFTFeeMonthly.HyperLink = Nothing
        Me.lblFTFeeMonthly.Left = 1.74!
        Me.lblFTFeeMonthly.Name = "lblFTFeeMonthly"
        Me.lblFTFeeMonthly.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.lblFTFeeMonthly.Tag = "Display=Monthly"
        Me.lblFTFeeMonthly.Text = "Cuota fija mensual:"
        Me.lblFTFeeMonthly.Top = 0.52!
        Me.lblFTFeeMonthly.Width = 1.291667!
        Me.lblTypeOfFeeMonthly.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTypeOfFeeMonthly.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTypeOfFeeMonthly.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTypeOfFeeMonthly.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTypeOfFeeMonthly.Height = 0.25!
        Me.lblTypeOfFeeMonthly.HyperLink = Nothing
        Me.lblTypeOfFeeMonthly.Left = 0!
        Me.lblTypeOfFeeMonthly.Name = "lblTypeOfFeeMonthly"
        Me.lblTypeOfFeeMonthly.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblTypeOfFeeMonthly.Tag = "Display=Monthly"
        Me.lblTypeOfFeeMonthly.Text = "Tipo de cuota"
        Me.lblTypeOfFeeMonthly.Top = 0.27!
        Me.lblTypeOfFeeMonthly.Width = 1.036806!
        Me.txtFTFeeMonthly.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTFeeMonthly.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTFeeMonthly.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTFeeMonthly.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFTFeeMonthly.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFTFeeMonthly.DataField = "FTFee"
        Me.txtFTFeeMonthly.Height = 0.1666667!
        Me.txtFTFeeMonthly.Left = 1.781333!
        Me.txtFTFeeMonthly.Name = "txtFTFeeMonthly"
        Me.txtFTFeeMonthly.OutputFormat = "$#,##0.00"
        Me.txtFTFeeMonthly.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" &
    "do-char-set: 1"
        Me.txtFTFeeMonthly.Tag = "Display=Monthly"
        Me.txtFTFeeMonthly.Text = "FTFee"
        Me.txtFTFeeMonthly.Top = 0.7079999!
        Me.txtFTFeeMonthly.Width = 1.205556!
        Me.lblPTFeeMonthly.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPTFeeMonthly.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPTFeeMonthly.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPTFeeMonthly.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPTFeeMonthly.Height = 0.4166667!
        Me.lblPTFeeMonthly.HyperLink = Nothing
        Me.lblPTFeeMonthly.Left = 1.74!
        Me.lblPTFeeMonthly.Name = "lblPTFeeMonthly"
        Me.lblPTFeeMonthly.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.lblPTFeeMonthly.Tag = "Display=Monthly"
        Me.lblPTFeeMonthly.Text = "Cuota fija mensual:"
        Me.lblPTFeeMonthly.Top = 0.9366667!
        Me.lblPTFeeMonthly.Width = 1.291667!
        Me.lblSpecificsPTMonthly.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSpecificsPTMonthly.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSpecificsPTMonthly.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSpecificsPTMonthly.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSpecificsPTMonthly.Height = 0.4166667!
        Me.lblSpecificsPTMonthly.HyperLink = Nothing
        Me.lblSpecificsPTMonthly.Left = 3.042!
        Me.lblSpecificsPTMonthly.Name = "lblSpecificsPTMonthly"
        Me.lblSpecificsPTMonthly.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.lblSpecificsPTMonthly.Tag = "Display=Monthly"
        Me.lblSpecificsPTMonthly.Text = "Detalles: "
        Me.lblSpecificsPTMonthly.Top = 0.9369998!
        Me.lblSpecificsPTMonthly.Width = 4.957667!
        Me.lblFlatRateMonthly.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFlatRateMonthly.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFlatRateMonthly.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFlatRateMonthly.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFlatRateMonthly.Height = 0.25!
        Me.lblFlatRateMonthly.HyperLink = Nothing
        Me.lblFlatRateMonthly.Left = 1.03125!
        Me.lblFlatRateMonthly.Name = "lblFlatRateMonthly"
        Me.lblFlatRateMonthly.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblFlatRateMonthly.Tag = "Display=Monthly"
        Me.lblFlatRateMonthly.Text = "Cuota fija mensual (vea las instrucciones para la Sección VI)."
        Me.lblFlatRateMonthly.Top = 0.27!
        Me.lblFlatRateMonthly.Width = 6.96875!
        Me.lblFullTimeMonthly.Height = 0.1863332!
        Me.lblFullTimeMonthly.HyperLink = Nothing
        Me.lblFullTimeMonthly.Left = 0.2430556!
        Me.lblFullTimeMonthly.Name = "lblFullTimeMonthly"
        Me.lblFullTimeMonthly.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblFullTimeMonthly.Tag = "Display=Monthly"
        Me.lblFullTimeMonthly.Text = "Tiempo Completo"
        Me.lblFullTimeMonthly.Top = 0.5616666!
        Me.lblFullTimeMonthly.Width = 1.454944!
        Me.txtPTFeeMonthly.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTFeeMonthly.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTFeeMonthly.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTFeeMonthly.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPTFeeMonthly.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPTFeeMonthly.DataField = "PTFee"
        Me.txtPTFeeMonthly.Height = 0.1666667!
        Me.txtPTFeeMonthly.Left = 1.781333!
        Me.txtPTFeeMonthly.Name = "txtPTFeeMonthly"
        Me.txtPTFeeMonthly.OutputFormat = "$#,##0.00"
        Me.txtPTFeeMonthly.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" &
    "do-char-set: 1"
        Me.txtPTFeeMonthly.Tag = "Display=Monthly"
        Me.txtPTFeeMonthly.Text = "PTFee"
        Me.txtPTFeeMonthly.Top = 1.124667!
        Me.txtPTFeeMonthly.Width = 1.208333!
        Me.chckFTFee.Checked = True
        Me.chckFTFee.Height = 0.1667!
        Me.chckFTFee.Left = 0.042!
        Me.chckFTFee.Name = "chckFTFee"
        Me.chckFTFee.Style = ""
        Me.chckFTFee.Tag = "Display=Monthly"
        Me.chckFTFee.Text = ""
        Me.chckFTFee.Top = 0.541!
        Me.chckFTFee.Width = 0.1806!
        Me.chckPTFee.Checked = True
        Me.chckPTFee.Height = 0.1667!
        Me.chckPTFee.Left = 0.042!
        Me.chckPTFee.Name = "chckPTFee"
        Me.chckPTFee.Style = ""
        Me.chckPTFee.Tag = "Display=Monthly"
        Me.chckPTFee.Text = ""
        Me.chckPTFee.Top = 0.9779999!
        Me.chckPTFee.Width = 0.1806!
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
        Me.txtFamilyFeeType.Top = 0.167!
        Me.txtFamilyFeeType.Visible = False
        Me.txtFamilyFeeType.Width = 0.625!
        Me.Label40.Height = 0.1863333!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.042!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label40.Tag = "Display=Monthly"
        Me.Label40.Text = "Menos de 130 horas por mes"
        Me.Label40.Top = 1.145!
        Me.Label40.Width = 1.656!
        Me.txtFTFamilyFeeProjection.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFTFamilyFeeProjection.DataField = "FTFamilyFeeProjectionMonths"
        Me.txtFTFamilyFeeProjection.DistinctField = ""
        Me.txtFTFamilyFeeProjection.Height = 0.234!
        Me.txtFTFamilyFeeProjection.Left = 3.042!
        Me.txtFTFamilyFeeProjection.Name = "txtFTFamilyFeeProjection"
        Me.txtFTFamilyFeeProjection.OutputFormat = ""
        Me.txtFTFamilyFeeProjection.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char" &
    "-set: 1"
        Me.txtFTFamilyFeeProjection.SummaryGroup = ""
        Me.txtFTFamilyFeeProjection.Tag = "Display=Monthly"
        Me.txtFTFamilyFeeProjection.Text = "FTFamilyFeeProjection"
        Me.txtFTFamilyFeeProjection.Top = 0.641!
        Me.txtFTFamilyFeeProjection.Width = 4.916!
        Me.txtPTFamilyFeeProjection.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPTFamilyFeeProjection.DataField = "PTFamilyFeeProjectionMonths"
        Me.txtPTFamilyFeeProjection.DistinctField = ""
        Me.txtPTFamilyFeeProjection.Height = 0.263!
        Me.txtPTFamilyFeeProjection.Left = 3.083!
        Me.txtPTFamilyFeeProjection.Name = "txtPTFamilyFeeProjection"
        Me.txtPTFamilyFeeProjection.OutputFormat = ""
        Me.txtPTFamilyFeeProjection.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char" &
    "-set: 1"
        Me.txtPTFamilyFeeProjection.SummaryGroup = ""
        Me.txtPTFamilyFeeProjection.Tag = "Display=Monthly"
        Me.txtPTFamilyFeeProjection.Text = " "
        Me.txtPTFamilyFeeProjection.Top = 1.07!
        Me.txtPTFamilyFeeProjection.Width = 4.875!
        Me.SecondaryParentEmploymentSchoolHeader.BackColor = System.Drawing.Color.White
        Me.SecondaryParentEmploymentSchoolHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subEmploymentSchool2, Me.Label255, Me.Label167, Me.Label39, Me.Label42, Me.Label168})
        Me.SecondaryParentEmploymentSchoolHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.SecondaryParentEmploymentSchoolHeader.Height = 0.5618056!
        Me.SecondaryParentEmploymentSchoolHeader.Name = "SecondaryParentEmploymentSchoolHeader"
        Me.subEmploymentSchool2.CloseBorder = False
        Me.subEmploymentSchool2.Height = 0.2493056!
        Me.subEmploymentSchool2.Left = 0!
        Me.subEmploymentSchool2.Name = "subEmploymentSchool2"
        Me.subEmploymentSchool2.Report = Nothing
        Me.subEmploymentSchool2.ReportName = "rptCD9600_Spanish_EmploymentSchool2"
        Me.subEmploymentSchool2.Top = 0.3125!
        Me.subEmploymentSchool2.Width = 8.0!
        Me.Label255.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label255.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label255.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label255.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label255.Height = 0.3125!
        Me.Label255.HyperLink = Nothing
        Me.Label255.Left = 0!
        Me.Label255.Name = "Label255"
        Me.Label255.Style = "background-color: LightGrey; color: Black; font-family: Arial; font-size: 6pt; fo" &
    "nt-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label255.Tag = ""
        Me.Label255.Text = "Padre/madre/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cuidador(a)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label255.Top = 0!
        Me.Label255.Width = 0.75!
        Me.Label167.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Height = 0.3125!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 0.75!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "background-color: LightGrey; color: Black; font-family: Arial; font-size: 8.25pt;" &
    " font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label167.Tag = ""
        Me.Label167.Text = "Empleador/Escuela"
        Me.Label167.Top = 0!
        Me.Label167.Width = 3.082639!
        Me.Label39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Height = 0.3125!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 3.833333!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "background-color: LightGrey; color: Black; font-family: Arial; font-size: 8.25pt;" &
    " font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Dirección"
        Me.Label39.Top = 0!
        Me.Label39.Width = 2.5!
        Me.Label42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.3125!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 6.333333!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "background-color: LightGrey; color: Black; font-family: Arial; font-size: 8.25pt;" &
    " font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label42.Tag = ""
        Me.Label42.Text = "Ciudad"
        Me.Label42.Top = 0!
        Me.Label42.Width = 0.8333333!
        Me.Label168.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Height = 0.3125!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 7.166667!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "background-color: LightGrey; color: Black; font-family: Arial; font-size: 8.25pt;" &
    " font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label168.Tag = ""
        Me.Label168.Text = "Código postal"
        Me.Label168.Top = 0!
        Me.Label168.Width = 0.8333333!
        Me.GroupFooter4.BackColor = System.Drawing.Color.White
        Me.GroupFooter4.CanGrow = False
        Me.GroupFooter4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box268, Me.Picture1, Me.Picture2, Me.Label20, Me.Label246, Me.Box271, Me.lblSigClauseSpanish1, Me.lblSigClauseSpanish2, Me.Shape2, Me.Label24, Me.Label127, Me.Label123, Me.Line238, Me.Label244, Me.Label245, Me.Label247, Me.Label248, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.Label4, Me.Label17, Me.Label19, Me.Label22, Me.Label23, Me.CheckBox9, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.Line4, Me.TextBox5, Me.TextBox7, Me.Label126, Me.Label10, Me.Picture3, Me.TextBox8})
        Me.GroupFooter4.Height = 2.146333!
        Me.GroupFooter4.KeepTogether = True
        Me.GroupFooter4.Name = "GroupFooter4"
        Me.Box268.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box268.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box268.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box268.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box268.Height = 1.1!
        Me.Box268.Left = 0!
        Me.Box268.Name = "Box268"
        Me.Box268.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box268.Tag = ""
        Me.Box268.Top = 0.2083333!
        Me.Box268.Width = 4.0!
        Me.Picture1.DataField = "FamilySignature"
        Me.Picture1.Height = 0.2459999!
        Me.Picture1.HyperLink = Nothing
        Me.Picture1.ImageBytes = Nothing
        Me.Picture1.Left = 0!
        Me.Picture1.LineWeight = 4.0!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
        Me.Picture1.Top = 1.568!
        Me.Picture1.Width = 2.767!
        Me.Picture2.DataField = "FamilyBSignature"
        Me.Picture2.Height = 0.2459999!
        Me.Picture2.HyperLink = Nothing
        Me.Picture2.ImageBytes = Nothing
        Me.Picture2.Left = 0!
        Me.Picture2.LineWeight = 4.0!
        Me.Picture2.Name = "Picture2"
        Me.Picture2.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
        Me.Picture2.Top = 1.9!
        Me.Picture2.Width = 2.767!
        Me.Label20.Height = 0.125!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 7.625!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Tutor(a)"
        Me.Label20.Top = 1.838667!
        Me.Label20.Width = 0.3850004!
        Me.Label246.Height = 0.125!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 7.625!
        Me.Label246.Name = "Label246"
        Me.Label246.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label246.Tag = ""
        Me.Label246.Text = "Tutor(a)"
        Me.Label246.Top = 1.505667!
        Me.Label246.Width = 0.3750002!
        Me.Box271.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box271.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box271.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box271.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box271.Height = 1.1!
        Me.Box271.Left = 4.0!
        Me.Box271.Name = "Box271"
        Me.Box271.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box271.Tag = ""
        Me.Box271.Top = 0.2083333!
        Me.Box271.Width = 4.0!
        Me.lblSigClauseSpanish1.Height = 1.1!
        Me.lblSigClauseSpanish1.HyperLink = Nothing
        Me.lblSigClauseSpanish1.Left = 0.042!
        Me.lblSigClauseSpanish1.Name = "lblSigClauseSpanish1"
        Me.lblSigClauseSpanish1.Style = "color: Black; font-size: 5.5pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.lblSigClauseSpanish1.Tag = ""
        Me.lblSigClauseSpanish1.Text = resources.GetString("lblSigClauseSpanish1.Text")
        Me.lblSigClauseSpanish1.Top = 0.208!
        Me.lblSigClauseSpanish1.Width = 3.916667!
        Me.lblSigClauseSpanish2.Height = 1.0!
        Me.lblSigClauseSpanish2.HyperLink = Nothing
        Me.lblSigClauseSpanish2.Left = 4.041667!
        Me.lblSigClauseSpanish2.Name = "lblSigClauseSpanish2"
        Me.lblSigClauseSpanish2.Style = "color: Black; font-size: 5.5pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.lblSigClauseSpanish2.Tag = ""
        Me.lblSigClauseSpanish2.Text = resources.GetString("lblSigClauseSpanish2.Text")
        Me.lblSigClauseSpanish2.Top = 0.25!
        Me.lblSigClauseSpanish2.Width = 3.916667!
        Me.Shape2.BackColor = System.Drawing.Color.Black
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.146!
        Me.Shape2.Left = 0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 1.308!
        Me.Shape2.Width = 8.003!
        Me.Label24.Height = 0.1458333!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.042!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: White; font-size: 6.75pt; font-weight: bold; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "DECLARO BAJO PENA DE PERJURIO QUE LA INFORMACIÓN ANTERIOR ES VERDADERA Y CORRECTA" &
    " A MI LEAL SABER Y ENTENDER."
        Me.Label24.Top = 1.318!
        Me.Label24.Width = 7.458001!
        Me.Label127.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Height = 0.3333333!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 4.0!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Parentesco con el menor:"
        Me.Label127.Top = 1.464!
        Me.Label127.Width = 4.0!
        Me.Label123.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub

#End Region

End Class
