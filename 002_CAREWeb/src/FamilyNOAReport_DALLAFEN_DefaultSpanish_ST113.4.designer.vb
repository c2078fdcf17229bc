Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_DefaultSpanish_ST113))
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.177!
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.783!
        CType(Me.Label26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1670001!
        Me.Label26.HyperLink = Nothing
        CType(Me.Label26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.003!
        CType(Me.Label26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: center; text-decoration: underline; ddo-char-set: 0"
        CType(Me.Label26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label26.Text = "Rules:"
        CType(Me.Label26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.177!
        CType(Me.Label26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4579999!
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.158!
        Me.Label54.HyperLink = Nothing
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.789!
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-cha" &
    "r-set: 0"
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label54.Text = "Fecha"
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.898!
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6610004!
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "PostAidIneligibilityReason"
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.310867!
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.177334!
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; text-deco" &
    "ration: none; white-space: nowrap; ddo-char-set: 0"
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox5.Text = "PostAidIneligibilityReason"
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.462!
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.589!
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "IncomeExceedAmount"
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1886664!
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.474!
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; white-spa" &
    "ce: nowrap; ddo-char-set: 0"
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox6.Text = "IncomeExceedAmount"
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.265!
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9529999!
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NotEligibileForChildCareDescription"
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2538678!
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.245!
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; text-deco" &
    "ration: underline; white-space: nowrap; ddo-char-set: 0"
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox8.Text = "NotEligibileForChildCareDescription"
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.796!
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.525334!
        CType(Me.Line44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Me.Line44.LineWeight = 0.0!
        CType(Me.Line44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line44"
        CType(Me.Line44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.468001!
        CType(Me.Line44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.916667!
        Me.Line44.X1 = 0.0!
        Me.Line44.X2 = 7.916667!
        Me.Line44.Y1 = 9.468001!
        Me.Line44.Y2 = 9.468001!
        CType(Me.Line45, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line45, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Me.Line45.LineWeight = 0.0!
        CType(Me.Line45, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line45"
        CType(Me.Line45, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line45, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.448001!
        CType(Me.Line45, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.917!
        Me.Line45.X1 = 0.0!
        Me.Line45.X2 = 7.917!
        Me.Line45.Y1 = 9.448001!
        Me.Line45.Y2 = 9.448001!
        CType(Me.Text335, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "County"
        CType(Me.Text335, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.208!
        Me.Text335.HyperLink = "County"
        CType(Me.Text335, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.087!
        CType(Me.Text335, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text335"
        Me.Text335.Style = "color: Black; font-family: Arial; font-weight: bold; text-align: center; ddo-char" &
    "-set: 1"
        CType(Me.Text335, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text335.Text = Nothing
        CType(Me.Text335, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.292!
        CType(Me.Text335, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.583333!
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.4129992!
        Me.Label43.HyperLink = Nothing
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.301!
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
    "gn: left; ddo-char-set: 0"
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label43.Text = "Su autorización para 12 meses de cuidado infantil terminará en 6 meses."
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.0255!
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.5!
        CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1729999!
        Me.Label14.HyperLink = Nothing
        CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.577!
        CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-cha" &
    "r-set: 0"
        CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label14.Text = "Fecha"
        CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.7495!
        CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6610004!
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ExceedCalWORKsCashAidLimit"
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.07800001!
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox5"
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.236!
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AuthorizationExpiring12Month"
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.102!
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox4"
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.3975!
        CType(Me.CheckBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProgramTransfer"
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.102!
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox3"
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.2555!
        CType(Me.CheckBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AuthorizationExpiring6Month"
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.102!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox5"
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.0255!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "MissingDoc"
        CType(Me.CheckBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.102!
        CType(Me.CheckBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox24"
        Me.CheckBox24.Style = ""
        Me.CheckBox24.Text = "CheckBox5"
        CType(Me.CheckBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.502501!
        CType(Me.CheckBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildName"
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2189998!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.167!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; white-spa" &
    "ce: nowrap; ddo-char-set: 0"
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox9.Text = "ChildName"
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.2465!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.04!
        CType(Me.Label291, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2301662!
        Me.Label291.HyperLink = Nothing
        CType(Me.Label291, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.979!
        CType(Me.Label291, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label291"
        Me.Label291.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        CType(Me.Label291, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label291.Text = "     Otra : ____________________________________"
        CType(Me.Label291, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.899001!
        CType(Me.Label291, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.831968!
        CType(Me.CheckBox25, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Other"
        CType(Me.CheckBox25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.010964!
        CType(Me.CheckBox25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox25"
        Me.CheckBox25.Style = ""
        Me.CheckBox25.Text = "CheckBox17"
        CType(Me.CheckBox25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.927167!
        CType(Me.CheckBox25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        Me.TextBox4.CanGrow = False
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "OtherDescription"
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.202!
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.635964!
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; text-deco" &
    "ration: none; ddo-char-set: 0"
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox4.Text = Nothing
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.917167!
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.144!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.149!
        Me.Line8.LineWeight = 1.0!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line8"
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.598001!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.617!
        Me.Line8.X1 = 4.149!
        Me.Line8.X2 = 7.766!
        Me.Line8.Y1 = 7.598001!
        Me.Line8.Y2 = 7.598001!
        CType(Me.Line19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.16!
        Me.Line19.LineWeight = 1.0!
        CType(Me.Line19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line19"
        CType(Me.Line19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.773!
        CType(Me.Line19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.617!
        Me.Line19.X1 = 4.16!
        Me.Line19.X2 = 7.777!
        Me.Line19.Y1 = 7.773!
        Me.Line19.Y2 = 7.773!
        CType(Me.txtPrimaryParentCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "CityStateZip"
        CType(Me.txtPrimaryParentCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.txtPrimaryParentCityStateZip.HyperLink = "CityStateZip"
        CType(Me.txtPrimaryParentCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2863341!
        CType(Me.txtPrimaryParentCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtPrimaryParentCityStateZip"
        Me.txtPrimaryParentCityStateZip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtPrimaryParentCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtPrimaryParentCityStateZip.Text = "=([CityState]) & "" "" & ([ZipCode])"
        CType(Me.txtPrimaryParentCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.583666!
        CType(Me.txtPrimaryParentCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.625!
        CType(Me.Label0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2909999!
        Me.Label0.HyperLink = Nothing
        CType(Me.Label0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        CType(Me.Label0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        CType(Me.Label0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label0.Text = "AVISO DE ACCIÓN"
        CType(Me.Label0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2920001!
        CType(Me.Label0, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.43!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.596999!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label4.Text = "Fecha del aviso           :"
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5420003!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.356001!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.994667!
        Me.Line3.LineWeight = 0.0!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line3"
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6979167!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.750001!
        Me.Line3.X1 = 4.994667!
        Me.Line3.X2 = 7.744668!
        Me.Line3.Y1 = 0.6979167!
        Me.Line3.Y2 = 0.6979167!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.994667!
        Me.Line5.LineWeight = 0.0!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line5"
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.8645833!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.750001!
        Me.Line5.X1 = 4.994667!
        Me.Line5.X2 = 7.744668!
        Me.Line5.Y1 = 0.8645833!
        Me.Line5.Y2 = 0.8645833!
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.616!
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label6.Text = "Número del caso         :"
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.875!
        CType(Me.Label6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.337001!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.994667!
        Me.Line1.LineWeight = 0.0!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line1"
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.03125!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.750001!
        Me.Line1.X1 = 4.994667!
        Me.Line1.X2 = 7.744668!
        Me.Line1.Y1 = 1.03125!
        Me.Line1.Y2 = 1.03125!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.994667!
        Me.Line9.LineWeight = 0.0!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line9"
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.208333!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.750001!
        Me.Line9.X1 = 4.994667!
        Me.Line9.X2 = 7.744668!
        Me.Line9.Y1 = 1.208333!
        Me.Line9.Y2 = 1.208333!
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1670001!
        Me.Label5.HyperLink = Nothing
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.616!
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label5.Text = "Teléfono                      :"
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.375!
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.337001!
        CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2290001!
        Me.Label16.HyperLink = Nothing
        CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.616!
        CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label16.Text = "Dirección                     :"
        CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.521!
        CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.337001!
        CType(Me.Label25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        CType(Me.Label25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.07800069!
        CType(Me.Label25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        CType(Me.Label25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label25.Text = "(ADDRESSEE)"
        CType(Me.Label25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.792!
        CType(Me.Label25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.166667!
        CType(Me.Line27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2446674!
        Me.Line27.LineWeight = 0.0!
        CType(Me.Line27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line27"
        CType(Me.Line27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.042!
        CType(Me.Line27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2916663!
        Me.Line27.X1 = 0.2446674!
        Me.Line27.X2 = 0.5363337!
        Me.Line27.Y1 = 2.042!
        Me.Line27.Y2 = 2.042!
        CType(Me.Line29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2446674!
        Me.Line29.LineWeight = 0.0!
        CType(Me.Line29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line29"
        CType(Me.Line29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.82325!
        CType(Me.Line29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2916663!
        Me.Line29.X1 = 0.2446674!
        Me.Line29.X2 = 0.5363337!
        Me.Line29.Y1 = 2.82325!
        Me.Line29.Y2 = 2.82325!
        CType(Me.Line30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.291666!
        CType(Me.Line30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.953001!
        Me.Line30.LineWeight = 0.0!
        CType(Me.Line30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line30"
        CType(Me.Line30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.532!
        CType(Me.Line30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.0!
        Me.Line30.X1 = 3.953001!
        Me.Line30.X2 = 3.953001!
        Me.Line30.Y1 = 2.532!
        Me.Line30.Y2 = 2.823666!
        CType(Me.Line31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.661335!
        Me.Line31.LineWeight = 0.0!
        CType(Me.Line31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line31"
        CType(Me.Line31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.82325!
        CType(Me.Line31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.291666!
        Me.Line31.X1 = 3.661335!
        Me.Line31.X2 = 3.953001!
        Me.Line31.Y1 = 2.82325!
        Me.Line31.Y2 = 2.82325!
        CType(Me.Line32, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.291666!
        CType(Me.Line32, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.953001!
        Me.Line32.LineWeight = 0.0!
        CType(Me.Line32, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line32"
        CType(Me.Line32, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line32, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.042!
        CType(Me.Line32, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.0!
        Me.Line32.X1 = 3.953001!
        Me.Line32.X2 = 3.953001!
        Me.Line32.Y1 = 2.042!
        Me.Line32.Y2 = 2.333666!
        CType(Me.Line33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.661335!
        Me.Line33.LineWeight = 0.0!
        CType(Me.Line33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line33"
        CType(Me.Line33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.042!
        CType(Me.Line33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.291666!
        Me.Line33.X1 = 3.661335!
        Me.Line33.X2 = 3.953001!
        Me.Line33.Y1 = 2.042!
        Me.Line33.Y2 = 2.042!
        CType(Me.Text295, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NOADate"
        CType(Me.Text295, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1673335!
        CType(Me.Text295, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.036333!
        CType(Me.Text295, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text295"
        Me.Text295.OutputFormat = resources.GetString("Text295.OutputFormat")
        Me.Text295.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Text295, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text295.Text = "NOADate"
        CType(Me.Text295, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5416665!
        CType(Me.Text295, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.583333!
        CType(Me.txtPrimaryParentName, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FamilyName"
        CType(Me.txtPrimaryParentName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666668!
        CType(Me.txtPrimaryParentName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.036333!
        CType(Me.txtPrimaryParentName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtPrimaryParentName"
        Me.txtPrimaryParentName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        CType(Me.txtPrimaryParentName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtPrimaryParentName.Text = "FamilyName"
        CType(Me.txtPrimaryParentName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7083333!
        CType(Me.txtPrimaryParentName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.583333!
        CType(Me.txtFamilyID, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "CaseNumber"
        CType(Me.txtFamilyID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1347222!
        CType(Me.txtFamilyID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.036333!
        CType(Me.txtFamilyID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        CType(Me.txtFamilyID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtFamilyID.Text = "CaseNumber"
        CType(Me.txtFamilyID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.875!
        CType(Me.txtFamilyID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.583333!
        CType(Me.txtSpecialist, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "SpecialistName"
        CType(Me.txtSpecialist, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1767497!
        CType(Me.txtSpecialist, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.036333!
        CType(Me.txtSpecialist, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtSpecialist"
        Me.txtSpecialist.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        CType(Me.txtSpecialist, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        CType(Me.txtSpecialist, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.042!
        CType(Me.txtSpecialist, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.583333!
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyPhoneFormatted"
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1669999!
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.036!
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"") & "" "" & [AgencyExtension]"
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.375!
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.583333!
        CType(Me.txtAgencyAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyStreetAddress"
        CType(Me.txtAgencyAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.171333!
        CType(Me.txtAgencyAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.036333!
        CType(Me.txtAgencyAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        CType(Me.txtAgencyAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtAgencyAddress.Text = "AgencyStreetAddress"
        CType(Me.txtAgencyAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.541667!
        CType(Me.txtAgencyAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.583333!
        CType(Me.txtAgencyCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyCityStateZip"
        CType(Me.txtAgencyCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2009999!
        CType(Me.txtAgencyCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.036002!
        CType(Me.txtAgencyCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtAgencyCityStateZip"
        Me.txtAgencyCityStateZip.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        CType(Me.txtAgencyCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtAgencyCityStateZip.Text = "AgencyCityStateZip"
        CType(Me.txtAgencyCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.75!
        CType(Me.txtAgencyCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.583333!
        CType(Me.Text236, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FamilyName"
        CType(Me.Text236, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        CType(Me.Text236, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2863341!
        CType(Me.Text236, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text236"
        Me.Text236.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whi" &
    "te-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.Text236, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text236.Text = "FamilyName"
        CType(Me.Text236, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.083666!
        CType(Me.Text236, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.625!
        CType(Me.txtPrimaryParentAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "StreetAddress"
        CType(Me.txtPrimaryParentAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        CType(Me.txtPrimaryParentAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2863341!
        CType(Me.txtPrimaryParentAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtPrimaryParentAddress"
        Me.txtPrimaryParentAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtPrimaryParentAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtPrimaryParentAddress.Text = "StreetAddress"
        CType(Me.txtPrimaryParentAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.333666!
        CType(Me.txtPrimaryParentAddress, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.625!
        CType(Me.Line298, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line298, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.978001!
        Me.Line298.LineWeight = 0.0!
        CType(Me.Line298, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line298"
        CType(Me.Line298, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line298, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.951!
        CType(Me.Line298, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.75!
        Me.Line298.X1 = 4.978001!
        Me.Line298.X2 = 7.728001!
        Me.Line298.Y1 = 1.951!
        Me.Line298.Y2 = 1.951!
        CType(Me.Label302, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label302.HyperLink = Nothing
        CType(Me.Label302, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.596999!
        CType(Me.Label302, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label302"
        Me.Label302.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        CType(Me.Label302, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label302.Text = "Nombre del caso         :"
        CType(Me.Label302, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7079999!
        CType(Me.Label302, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.356001!
        CType(Me.Label303, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.177!
        Me.Label303.HyperLink = Nothing
        CType(Me.Label303, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.596999!
        CType(Me.Label303, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label303"
        Me.Label303.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        CType(Me.Label303, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label303.Text = "Nombre del trabajador :"
        CType(Me.Label303, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.042!
        CType(Me.Label303, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.356001!
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666671!
        Me.Label8.HyperLink = Nothing
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.606!
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label8.Text = "Número del trabajador :"
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.208333!
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.347001!
        CType(Me.Line328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.001!
        Me.Line328.LineWeight = 0.0!
        CType(Me.Line328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line328"
        CType(Me.Line328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.375!
        CType(Me.Line328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.75!
        Me.Line328.X1 = 5.001!
        Me.Line328.X2 = 7.751!
        Me.Line328.Y1 = 1.375!
        Me.Line328.Y2 = 1.375!
        CType(Me.Label300, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label300.HyperLink = Nothing
        CType(Me.Label300, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.769999!
        CType(Me.Label300, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label300"
        Me.Label300.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
    "gn: right; ddo-char-set: 1"
        CType(Me.Label300, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label300.Text = "CONDADO DE"
        CType(Me.Label300, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2920001!
        CType(Me.Label300, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.183!
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.4580001!
        Me.Label10.HyperLink = Nothing
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label10.Text = "DISCONTINUACIÓN DE LOS  SERVICIOS DE CUIDADO INFANTIL"
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.628!
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.434!
        CType(Me.Label301, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.235!
        Me.Label301.HyperLink = Nothing
        CType(Me.Label301, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03600062!
        CType(Me.Label301, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label301"
        Me.Label301.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left"
        CType(Me.Label301, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label301.Text = "State of California – Health and Human Services Agency                                                                      California Department of Social Services"
        CType(Me.Label301, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.Label301, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.903!
        CType(Me.Line15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.978001!
        Me.Line15.LineWeight = 0.0!
        CType(Me.Line15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line15"
        CType(Me.Line15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.542!
        CType(Me.Line15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.75!
        Me.Line15.X1 = 4.978001!
        Me.Line15.X2 = 7.728001!
        Me.Line15.Y1 = 1.542!
        Me.Line15.Y2 = 1.542!
        CType(Me.Line17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.994999!
        Me.Line17.LineWeight = 0.0!
        CType(Me.Line17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line17"
        CType(Me.Line17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.713!
        CType(Me.Line17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.750001!
        Me.Line17.X1 = 4.994999!
        Me.Line17.X2 = 7.745!
        Me.Line17.Y1 = 1.713!
        Me.Line17.Y2 = 1.713!
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label11.HyperLink = Nothing
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.460999!
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label11.Text = "¿Tiene preguntas? Comuníquese con su trabajador."
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.042!
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.252!
        CType(Me.Label28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label28.HyperLink = Nothing
        CType(Me.Label28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.221292!
        CType(Me.Label28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        CType(Me.Label28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label28.Text = "Audiencia con el Estado: "
        CType(Me.Label28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.269001!
        CType(Me.Label28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.382668!
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 1.507334!
        Me.Label13.HyperLink = Nothing
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.035!
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: bold; text-align: l" &
    "eft; ddo-char-set: 1"
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label13.Text = resources.GetString("Label13.Text")
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.268666!
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.799!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.291666!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.253!
        Me.Line4.LineWeight = 0.0!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line4"
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.042!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.0!
        Me.Line4.X1 = 0.253!
        Me.Line4.X2 = 0.253!
        Me.Line4.Y1 = 2.042!
        Me.Line4.Y2 = 2.333666!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.291666!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.253!
        Me.Line6.LineWeight = 0.0!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line6"
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.532!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.0!
        Me.Line6.X1 = 0.253!
        Me.Line6.X2 = 0.253!
        Me.Line6.Y1 = 2.532!
        Me.Line6.Y2 = 2.823666!
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "SpecialistPhone"
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1767497!
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.036!
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox2.Text = "SpecialistPhone"
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.219!
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.583333!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        CType(Me.GroupFooter3, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupFooter3"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        CType(Me.ReportHeader1, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        CType(Me.ReportFooter1, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label109, Me.Label63, Me.Label64, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label72, Me.Label76, Me.Label78, Me.Label79, Me.Label82, Me.Line83, Me.Label85, Me.Label87, Me.Label89, Me.Label91, Me.Line92, Me.Label93, Me.Line94, Me.Line95, Me.Line96, Me.Label102, Me.Label104, Me.Label105, Me.Line106, Me.Label110, Me.Line112, Me.Line115, Me.Line119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label131, Me.Label132, Me.Line134, Me.Line136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.txtHearingAddress1, Me.txtHearingAddress2, Me.txtHearingCityStateZipCode, Me.txtLocalLegalAidAddress1, Me.txtLocalLegalAidAddress, Me.txtLocalLegalAidCityStateZipCode, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox20, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.Label70, Me.Label71, Me.Label73, Me.Label74, Me.Label75, Me.Label77, Me.Line2, Me.Line107, Me.Line111, Me.Line113, Me.Line114, Me.Line11, Me.Line12, Me.Line135, Me.Line133, Me.Label80})
        Me.ReportFooter1.Height = 8.956!
        CType(Me.ReportFooter1, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ReportFooter1"
        '
        'Label109
        '
        CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1670003!
        Me.Label109.HyperLink = Nothing
        CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.23!
        CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label109"
        Me.Label109.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label109.Text = "Nombre de la persona cuyos beneficios fueron denegados, cambiados, o descontinuado" &
    "s"
        CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.336!
        CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.067333!
        '
        'Label63
        '
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.25!
        Me.Label63.HyperLink = Nothing
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.072!
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label63.Text = "PARA SOLICITAR UNA AUDIENCIA:"
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.07800001!
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.75!
        '
        'Label64
        '
        CType(Me.Label64, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label64.HyperLink = Nothing
        CType(Me.Label64, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.238667!
        CType(Me.Label64, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label64"
        Me.Label64.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        CType(Me.Label64, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label64.Text = "Complete esta página."
        CType(Me.Label64, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.369667!
        CType(Me.Label64, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.036334!
        '
        'Label66
        '
        CType(Me.Label66, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3333333!
        Me.Label66.HyperLink = Nothing
        CType(Me.Label66, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.238667!
        CType(Me.Label66, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        CType(Me.Label66, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label66.Text = "Haga una copia de las dos caras de esta página para sus registros.  Si usted lo pi" &
    "de, su trabajador le dará una copia de esta página."
        CType(Me.Label66, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5363335!
        CType(Me.Label66, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.498667!
        '
        'Label67
        '
        CType(Me.Label67, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label67.HyperLink = Nothing
        CType(Me.Label67, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.238667!
        CType(Me.Label67, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label67"
        Me.Label67.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        CType(Me.Label67, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label67.Text = "Envíe o lleve esta página a:"
        CType(Me.Label67, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.8696668!
        CType(Me.Label67, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.583333!
        '
        'Label68
        '
        CType(Me.Label68, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3753335!
        Me.Label68.HyperLink = Nothing
        CType(Me.Label68, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.238667!
        CType(Me.Label68, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label68"
        Me.Label68.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        CType(Me.Label68, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label68.Text = "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Llame gratuitamente al 1-800-952-5253"
        CType(Me.Label68, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.619667!
        CType(Me.Label68, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.036334!
        '
        'Label69
        '
        CType(Me.Label69, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.365!
        Me.Label69.HyperLink = Nothing
        CType(Me.Label69, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.072!
        CType(Me.Label69, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label69"
        Me.Label69.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        CType(Me.Label69, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label69.Text = "Para obtener ayuda: Puede pedir información acerca de su derecho a una audiencia " &
    "o sobre oficinas de asesoramiento legal llamando a los números gratuitos mencion" &
    "ados arriba."
        CType(Me.Label69, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.161333!
        CType(Me.Label69, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.623333!
        '
        'Label72
        '
        CType(Me.Label72, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.208!
        Me.Label72.HyperLink = Nothing
        CType(Me.Label72, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.072!
        CType(Me.Label72, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        CType(Me.Label72, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label72.Text = "Si no quiere ir a la audiencia solo, puede llevar a un amigo o a otra persona con" &
    " usted."
        CType(Me.Label72, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.244!
        CType(Me.Label72, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 6.786!
        '
        'Label76
        '
        CType(Me.Label76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label76.HyperLink = Nothing
        CType(Me.Label76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.072!
        CType(Me.Label76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label76"
        Me.Label76.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        CType(Me.Label76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label76.Text = "*"
        CType(Me.Label76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.787!
        CType(Me.Label76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1666665!
        '
        'Label78
        '
        CType(Me.Label78, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2420001!
        Me.Label78.HyperLink = Nothing
        CType(Me.Label78, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.049!
        CType(Me.Label78, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label78"
        Me.Label78.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label78, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label78.Text = "PETICIÓN PARA UNA AUDIENCIA"
        CType(Me.Label78, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.586!
        CType(Me.Label78, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.697!
        '
        'Label79
        '
        CType(Me.Label79, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label79.HyperLink = Nothing
        CType(Me.Label79, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.072333!
        CType(Me.Label79, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        CType(Me.Label79, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label79.Text = "Público del Condado de                                                                                    "
        CType(Me.Label79, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.128!
        CType(Me.Label79, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.474333!
        '
        'Label82
        '
        CType(Me.Label82, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label82.HyperLink = Nothing
    End Sub

End Class
