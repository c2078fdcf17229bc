Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the GrapeCity Visual Basic Report Designer
    'It can be modified using the GrapeCity Visual Basic Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115))
        CType(Me.txtProviderAddress1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1354167!
        CType(Me.txtProviderAddress1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.708333!
        CType(Me.txtProviderAddress1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProviderAddress1"
        Me.txtProviderAddress1.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap" &
    ""
        CType(Me.txtProviderAddress1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProviderAddress1.Text = "ProviderStreetAddress1"
        CType(Me.txtProviderAddress1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.604167!
        CType(Me.txtProviderAddress1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.979167!
        CType(Me.txtProviderCityState1,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderCityState1"
        CType(Me.txtProviderCityState1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1354167!
        CType(Me.txtProviderCityState1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.708333!
        CType(Me.txtProviderCityState1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProviderCityState1"
        Me.txtProviderCityState1.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap" &
    ""
        CType(Me.txtProviderCityState1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProviderCityState1.Text = "ProviderCityState1"
        CType(Me.txtProviderCityState1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.791667!
        CType(Me.txtProviderCityState1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.5!
        CType(Me.txtProviderZip1,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderZipCode1"
        CType(Me.txtProviderZip1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1354167!
        CType(Me.txtProviderZip1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.739583!
        CType(Me.txtProviderZip1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProviderZip1"
        Me.txtProviderZip1.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.txtProviderZip1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProviderZip1.Text = "=FormatField([ProviderZipCode1],""ZipCode"")"
        CType(Me.txtProviderZip1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.791667!
        CType(Me.txtProviderZip1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9479167!
        CType(Me.txtRateType1,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "RateType1"
        CType(Me.txtRateType1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        CType(Me.txtRateType1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.770833!
        CType(Me.txtRateType1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtRateType1"
        Me.txtRateType1.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.txtRateType1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtRateType1.Text = "RateType1"
        CType(Me.txtRateType1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.166667!
        CType(Me.txtRateType1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8958333!
        CType(Me.txtProviderTypeCode1,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderTypeCode1"
        CType(Me.txtProviderTypeCode1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProviderTypeCode1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.125!
        CType(Me.txtProviderTypeCode1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProviderTypeCode1"
        Me.txtProviderTypeCode1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 9.75pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        CType(Me.txtProviderTypeCode1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProviderTypeCode1.Text = "ProviderTypeCode1"
        CType(Me.txtProviderTypeCode1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.166667!
        CType(Me.txtProviderTypeCode1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtProviderTypeCode1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3333333!
        CType(Me.Label14,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        CType(Me.Label14,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.583333!
        CType(Me.Label14,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label14,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label14.Text = "horas"
        CType(Me.Label14,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.0!
        CType(Me.Label14,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.34375!
        CType(Me.Label16,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        CType(Me.Label16,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.083333!
        CType(Me.Label16,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label16,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label16.Text = "dias"
        CType(Me.Label16,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.0!
        CType(Me.Label16,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3020833!
        CType(Me.Label348,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Me.Label348.HyperLink = Nothing
        CType(Me.Label348,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.5!
        CType(Me.Label348,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label348"
        Me.Label348.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label348,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label348.Text = "semanas"
        CType(Me.Label348,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.0!
        CType(Me.Label348,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label23,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Me.Label23.HyperLink = Nothing
        CType(Me.Label23,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.125!
        CType(Me.Label23,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label23,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label23.Text = "mes"
        CType(Me.Label23,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.0!
        CType(Me.Label23,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2916667!
        CType(Me.Label349,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label349.HyperLink = Nothing
        CType(Me.Label349,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.0!
        CType(Me.Label349,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label349"
        Me.Label349.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label349,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label349.Text = "Niño(s):"
        CType(Me.Label349,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.375!
        CType(Me.Label349,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.625!
        CType(Me.Line350,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line350,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.666667!
        Me.Line350.LineWeight = 0!
        CType(Me.Line350,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line350"
        CType(Me.Line350,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line350,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.541667!
        CType(Me.Line350,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.041666!
        Me.Line350.X1 = 4.666667!
        Me.Line350.X2 = 7.708333!
        Me.Line350.Y1 = 5.541667!
        Me.Line350.Y2 = 5.541667!
        CType(Me.Line351,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line351,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.666667!
        Me.Line351.LineWeight = 0!
        CType(Me.Line351,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line351"
        CType(Me.Line351,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line351,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.75!
        CType(Me.Line351,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.770833!
        Me.Line351.X1 = 4.666667!
        Me.Line351.X2 = 5.4375!
        Me.Line351.Y1 = 5.75!
        Me.Line351.Y2 = 5.75!
        CType(Me.Line352,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line352,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.666667!
        Me.Line352.LineWeight = 0!
        CType(Me.Line352,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line352"
        CType(Me.Line352,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line352,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.9375!
        CType(Me.Line352,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.770833!
        Me.Line352.X1 = 4.666667!
        Me.Line352.X2 = 5.4375!
        Me.Line352.Y1 = 5.9375!
        Me.Line352.Y2 = 5.9375!
        CType(Me.Line353,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line353,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.666667!
        Me.Line353.LineWeight = 0!
        CType(Me.Line353,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line353"
        CType(Me.Line353,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line353,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.125!
        CType(Me.Line353,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.770833!
        Me.Line353.X1 = 4.666667!
        Me.Line353.X2 = 5.4375!
        Me.Line353.Y1 = 6.125!
        Me.Line353.Y2 = 6.125!
        CType(Me.Line354,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line354,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.739583!
        Me.Line354.LineWeight = 0!
        CType(Me.Line354,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line354"
        CType(Me.Line354,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line354,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.125!
        CType(Me.Line354,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.96875!
        Me.Line354.X1 = 5.739583!
        Me.Line354.X2 = 6.708333!
        Me.Line354.Y1 = 6.125!
        Me.Line354.Y2 = 6.125!
        CType(Me.Label355,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1770833!
        Me.Label355.HyperLink = Nothing
        CType(Me.Label355,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.4375!
        CType(Me.Label355,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label355"
        Me.Label355.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label355,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label355.Text = "por"
        CType(Me.Label355,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.989583!
        CType(Me.Label355,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.Label356,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label356.HyperLink = Nothing
        CType(Me.Label356,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.5!
        CType(Me.Label356,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label356"
        Me.Label356.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label356,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label356.Text = "$"
        CType(Me.Label356,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.583333!
        CType(Me.Label356,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label357,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1979167!
        Me.Label357.HyperLink = Nothing
        CType(Me.Label357,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.166667!
        CType(Me.Label357,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label357"
        Me.Label357.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label357,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label357.Text = "X"
        CType(Me.Label357,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.791667!
        CType(Me.Label357,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1666667!
        CType(Me.Label358,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1979167!
        Me.Label358.HyperLink = Nothing
        CType(Me.Label358,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.166667!
        CType(Me.Label358,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label358"
        Me.Label358.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label358,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label358.Text = "="
        CType(Me.Label358,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.979167!
        CType(Me.Label358,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1666667!
        CType(Me.Label359,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label359.HyperLink = Nothing
        CType(Me.Label359,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.5!
        CType(Me.Label359,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label359"
        Me.Label359.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label359,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label359.Text = "$"
        CType(Me.Label359,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.958333!
        CType(Me.Label359,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label360,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1770833!
        Me.Label360.HyperLink = Nothing
        CType(Me.Label360,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.458333!
        CType(Me.Label360,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label360"
        Me.Label360.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label360,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label360.Text = "Tarifa"
        CType(Me.Label360,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.583333!
        CType(Me.Label360,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4895833!
        CType(Me.Label361,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label361.HyperLink = Nothing
        CType(Me.Label361,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.0!
        CType(Me.Label361,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label361"
        Me.Label361.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label361,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label361.Text = "Nombre del Proveedor:"
        CType(Me.Label361,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.1875!
        CType(Me.Label361,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.333333!
        CType(Me.Label362,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label362.HyperLink = Nothing
        CType(Me.Label362,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.0!
        CType(Me.Label362,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label362"
        Me.Label362.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label362,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label362.Text = "Dirección:"
        CType(Me.Label362,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.375!
        CType(Me.Label362,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6666667!
        CType(Me.Label363,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label363.HyperLink = Nothing
        CType(Me.Label363,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.0!
        CType(Me.Label363,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label363"
        Me.Label363.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label363,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label363.Text = "Cíudad:"
        CType(Me.Label363,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.5625!
        CType(Me.Label363,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6666667!
        CType(Me.Label364,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1979167!
        Me.Label364.HyperLink = Nothing
        CType(Me.Label364,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.0!
        CType(Me.Label364,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label364"
        Me.Label364.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label364,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label364.Text = "Clase de cuidado:"
        CType(Me.Label364,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.75!
        CType(Me.Label364,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.021!
        CType(Me.Line365,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line365,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.375!
        Me.Line365.LineWeight = 0!
        CType(Me.Line365,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line365"
        CType(Me.Line365,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line365,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.354167!
        CType(Me.Line365,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.333333!
        Me.Line365.X1 = 5.375!
        Me.Line365.X2 = 7.708333!
        Me.Line365.Y1 = 6.354167!
        Me.Line365.Y2 = 6.354167!
        CType(Me.Line366,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line366,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.708333!
        Me.Line366.LineWeight = 0!
        CType(Me.Line366,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line366"
        CType(Me.Line366,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line366,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.541667!
        CType(Me.Line366,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.708334!
        Me.Line366.X1 = 4.708333!
        Me.Line366.X2 = 7.416667!
        Me.Line366.Y1 = 6.541667!
        Me.Line366.Y2 = 6.541667!
        CType(Me.Line367,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line367,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.708333!
        Me.Line367.LineWeight = 0!
        CType(Me.Line367,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line367"
        CType(Me.Line367,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line367,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.729167!
        CType(Me.Line367,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.520834!
        Me.Line367.X1 = 4.708333!
        Me.Line367.X2 = 6.229167!
        Me.Line367.Y1 = 6.729167!
        Me.Line367.Y2 = 6.729167!
        CType(Me.Label368,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label368.HyperLink = Nothing
        CType(Me.Label368,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.25!
        CType(Me.Label368,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label368"
        Me.Label368.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label368,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label368.Text = "Codigo:"
        CType(Me.Label368,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.5625!
        CType(Me.Label368,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4583333!
        CType(Me.Line369,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line369,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.729167!
        Me.Line369.LineWeight = 0!
        CType(Me.Line369,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line369"
        CType(Me.Line369,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line369,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.729167!
        CType(Me.Line369,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.979166!
        Me.Line369.X1 = 6.729167!
        Me.Line369.X2 = 7.708333!
        Me.Line369.Y1 = 6.729167!
        Me.Line369.Y2 = 6.729167!
        CType(Me.Label371,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label371.HyperLink = Nothing
        CType(Me.Label371,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.145833!
        CType(Me.Label371,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label371"
        Me.Label371.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label371,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label371.Text = "Con licencia"
        CType(Me.Label371,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.75!
        CType(Me.Label371,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7601673!
        CType(Me.Label373,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label373.HyperLink = Nothing
        CType(Me.Label373,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.114!
        CType(Me.Label373,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label373"
        Me.Label373.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label373,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label373.Text = "Cuidado Infantil en el hogar"
        CType(Me.Label373,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.75!
        CType(Me.Label373,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.594!
        CType(Me.Label375,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label375.HyperLink = Nothing
        CType(Me.Label375,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.145833!
        CType(Me.Label375,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label375"
        Me.Label375.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label375,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label375.Text = "Exento de licencia (Que no necesita licencia)"
        CType(Me.Label375,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.9375!
        CType(Me.Label375,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.541167!
        CType(Me.txtChildName2,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildName2"
        CType(Me.txtChildName2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1354167!
        CType(Me.txtChildName2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.708333!
        CType(Me.txtChildName2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtChildName2"
        Me.txtChildName2.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap" &
    ""
        CType(Me.txtChildName2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtChildName2.Text = "ChildName2"
        CType(Me.txtChildName2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.395833!
        CType(Me.txtChildName2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.958333!
        CType(Me.txtRate2,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Rate2"
        CType(Me.txtRate2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        CType(Me.txtRate2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.708333!
        CType(Me.txtRate2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtRate2"
        Me.txtRate2.OutputFormat = resources.GetString("txtRate2.OutputFormat")
        Me.txtRate2.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.txtRate2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtRate2.Text = "Rate2"
        CType(Me.txtRate2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.583333!
        CType(Me.txtRate2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        CType(Me.txtRateUnits2,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "X2"
        CType(Me.txtRateUnits2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        CType(Me.txtRateUnits2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.708333!
        CType(Me.txtRateUnits2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtRateUnits2"
        Me.txtRateUnits2.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.txtRateUnits2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtRateUnits2.Text = "X2"
        CType(Me.txtRateUnits2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.770833!
        CType(Me.txtRateUnits2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        CType(Me.txtRateTotal2,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Rate2"
        CType(Me.txtRateTotal2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        CType(Me.txtRateTotal2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.708333!
        CType(Me.txtRateTotal2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtRateTotal2"
        Me.txtRateTotal2.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.txtRateTotal2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtRateTotal2.Text = "Rate2"
        CType(Me.txtRateTotal2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.958333!
        CType(Me.txtRateTotal2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        CType(Me.txtProviderName2,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderName2"
        CType(Me.txtProviderName2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1354167!
        CType(Me.txtProviderName2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.375!
        CType(Me.txtProviderName2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProviderName2"
        Me.txtProviderName2.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap" &
    ""
        CType(Me.txtProviderName2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProviderName2.Text = "ProviderName2"
        CType(Me.txtProviderName2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.208333!
        CType(Me.txtProviderName2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.3125!
        CType(Me.txtProviderAddress2,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderStreetAddress2"
        CType(Me.txtProviderAddress2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1354167!
        CType(Me.txtProviderAddress2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.708333!
        CType(Me.txtProviderAddress2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProviderAddress2"
        Me.txtProviderAddress2.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap" &
    ""
        CType(Me.txtProviderAddress2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProviderAddress2.Text = "ProviderStreetAddress2"
        CType(Me.txtProviderAddress2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.395833!
        CType(Me.txtProviderAddress2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.979167!
        CType(Me.txtProviderCityState2,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderCityState2"
        CType(Me.txtProviderCityState2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1354167!
        CType(Me.txtProviderCityState2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.708333!
        CType(Me.txtProviderCityState2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProviderCityState2"
        Me.txtProviderCityState2.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap" &
    ""
        CType(Me.txtProviderCityState2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProviderCityState2.Text = "ProviderCityState2"
        CType(Me.txtProviderCityState2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.583333!
        CType(Me.txtProviderCityState2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.5!
        CType(Me.txtProviderZip2,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderZipCode2"
        CType(Me.txtProviderZip2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1354167!
        CType(Me.txtProviderZip2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.739583!
        CType(Me.txtProviderZip2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProviderZip2"
        Me.txtProviderZip2.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.txtProviderZip2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProviderZip2.Text = "=FormatField([ProviderZipCode2],""ZipCode"")"
        CType(Me.txtProviderZip2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.583333!
        CType(Me.txtProviderZip2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9479167!
        CType(Me.txtRateType2,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "RateType2"
        CType(Me.txtRateType2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        CType(Me.txtRateType2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.770833!
        CType(Me.txtRateType2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtRateType2"
        Me.txtRateType2.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.txtRateType2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtRateType2.Text = "RateType2"
        CType(Me.txtRateType2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.958333!
        CType(Me.txtRateType2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8958333!
        CType(Me.txtProviderTypeCode2,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderTypeCode2"
        CType(Me.txtProviderTypeCode2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtProviderTypeCode2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.125!
        CType(Me.txtProviderTypeCode2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtProviderTypeCode2"
        Me.txtProviderTypeCode2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" &
    " 9.75pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        CType(Me.txtProviderTypeCode2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtProviderTypeCode2.Text = "ProviderTypeCode2"
        CType(Me.txtProviderTypeCode2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.958333!
        CType(Me.txtProviderTypeCode2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtProviderTypeCode2,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3333333!
        CType(Me.Label387,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label387.HyperLink = Nothing
        CType(Me.Label387,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.583333!
        CType(Me.Label387,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label387"
        Me.Label387.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label387,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label387.Text = "horas"
        CType(Me.Label387,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.791667!
        CType(Me.Label387,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.34375!
        CType(Me.Label389,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label389.HyperLink = Nothing
        CType(Me.Label389,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.083333!
        CType(Me.Label389,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label389"
        Me.Label389.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label389,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label389.Text = "dias"
        CType(Me.Label389,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.791667!
        CType(Me.Label389,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3020833!
        CType(Me.Label391,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Me.Label391.HyperLink = Nothing
        CType(Me.Label391,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.5!
        CType(Me.Label391,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label391"
        Me.Label391.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label391,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label391.Text = "semanas"
        CType(Me.Label391,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.791667!
        CType(Me.Label391,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label393,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Me.Label393.HyperLink = Nothing
        CType(Me.Label393,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.125!
        CType(Me.Label393,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label393"
        Me.Label393.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
    "al; text-align: left; ddo-char-set: 0"
        CType(Me.Label393,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label393.Text = "mes"
        CType(Me.Label393,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.791667!
        CType(Me.Label393,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2916667!
        CType(Me.Label244,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label244.HyperLink = Nothing
        CType(Me.Label244,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.958333!
        CType(Me.Label244,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label244"
        Me.Label244.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        CType(Me.Label244,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label244.Text = "Fecha:"
        CType(Me.Label244,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.40625!
        CType(Me.Label244,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9164171!
        CType(Me.Line245,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line245,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.3!
        Me.Line245.LineWeight = 0!
        CType(Me.Line245,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line245"
        CType(Me.Line245,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line245,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.53125!
        CType(Me.Line245,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.491667!
        Me.Line245.X1 = 5.3!
        Me.Line245.X2 = 7.791667!
        Me.Line245.Y1 = 0.53125!
        Me.Line245.Y2 = 0.53125!
        CType(Me.Label246,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label246.HyperLink = Nothing
        CType(Me.Label246,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.958333!
        CType(Me.Label246,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label246"
        Me.Label246.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        CType(Me.Label246,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label246.Text = "Nobre del Caso:"
        CType(Me.Label246,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6145833!
        CType(Me.Label246,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.041417!
        CType(Me.Line247,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line247,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.3!
        Me.Line247.LineWeight = 0!
        CType(Me.Line247,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line247"
        CType(Me.Line247,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line247,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7395833!
        CType(Me.Line247,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.491667!
        Me.Line247.X1 = 5.3!
        Me.Line247.X2 = 7.791667!
        Me.Line247.Y1 = 0.7395833!
        Me.Line247.Y2 = 0.7395833!
        CType(Me.Label248,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label248.HyperLink = Nothing
        CType(Me.Label248,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.958333!
        CType(Me.Label248,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label248"
        Me.Label248.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        CType(Me.Label248,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label248.Text = "Número del Caso:"
        CType(Me.Label248,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.8229167!
        CType(Me.Label248,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.083084!
        CType(Me.Line249,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line249,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.3!
        Me.Line249.LineWeight = 0!
        CType(Me.Line249,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line249"
        CType(Me.Line249,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line249,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.9479167!
        CType(Me.Line249,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.491667!
        Me.Line249.X1 = 5.3!
        Me.Line249.X2 = 7.791667!
        Me.Line249.Y1 = 0.9479167!
        Me.Line249.Y2 = 0.9479167!
        CType(Me.Label250,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label250.HyperLink = Nothing
        CType(Me.Label250,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.958333!
        CType(Me.Label250,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label250"
        Me.Label250.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        CType(Me.Label250,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label250.Text = "Nombre del Representante:"
        CType(Me.Label250,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.03125!
        CType(Me.Label250,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.281667!
        CType(Me.Line251,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line251,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.3!
        Me.Line251.LineWeight = 0!
        CType(Me.Line251,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line251"
        CType(Me.Line251,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line251,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.15625!
        CType(Me.Line251,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.491667!
        Me.Line251.X1 = 5.3!
        Me.Line251.X2 = 7.791667!
        Me.Line251.Y1 = 1.15625!
        Me.Line251.Y2 = 1.15625!
        CType(Me.Label252,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label252.HyperLink = Nothing
        CType(Me.Label252,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.958333!
        CType(Me.Label252,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label252"
        Me.Label252.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        CType(Me.Label252,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label252.Text = "Firma del Representante:"
        CType(Me.Label252,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.239583!
        CType(Me.Label252,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.281667!
        CType(Me.Line253,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004169941!
        CType(Me.Line253,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.3!
        Me.Line253.LineWeight = 0!
        CType(Me.Line253,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line253"
        CType(Me.Line253,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line253,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.364583!
        CType(Me.Line253,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.490972!
        Me.Line253.X1 = 5.3!
        Me.Line253.X2 = 7.790972!
        Me.Line253.Y1 = 1.365!
        Me.Line253.Y2 = 1.364583!
        CType(Me.Label254,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label254.HyperLink = Nothing
        CType(Me.Label254,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.958333!
        CType(Me.Label254,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label254"
        Me.Label254.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        CType(Me.Label254,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label254.Text = "Agencia:"
        CType(Me.Label254,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.447917!
        CType(Me.Label254,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        CType(Me.Label256,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label256.HyperLink = Nothing
        CType(Me.Label256,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.958333!
        CType(Me.Label256,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label256"
        Me.Label256.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        CType(Me.Label256,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label256.Text = "Teléfono:"
        CType(Me.Label256,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.65625!
        CType(Me.Label256,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        CType(Me.Line257,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line257,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.3!
        Me.Line257.LineWeight = 0!
        CType(Me.Line257,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line257"
        CType(Me.Line257,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line257,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.78125!
        CType(Me.Line257,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.490972!
        Me.Line257.X1 = 5.3!
        Me.Line257.X2 = 7.790972!
        Me.Line257.Y1 = 1.78125!
        Me.Line257.Y2 = 1.78125!
        CType(Me.Label258,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label258.HyperLink = Nothing
        CType(Me.Label258,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.958333!
        CType(Me.Label258,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label258"
        Me.Label258.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        CType(Me.Label258,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label258.Text = "Dirección:"
        CType(Me.Label258,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.864583!
        CType(Me.Label258,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        CType(Me.Line259,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line259,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.3!
        Me.Line259.LineWeight = 0!
        CType(Me.Line259,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line259"
        CType(Me.Line259,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line259,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.020833!
        CType(Me.Line259,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.490972!
        Me.Line259.X1 = 5.3!
        Me.Line259.X2 = 7.790972!
        Me.Line259.Y1 = 2.020833!
        Me.Line259.Y2 = 2.020833!
        CType(Me.Label261,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.6770833!
        Me.Label261.HyperLink = Nothing
        CType(Me.Label261,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.958333!
        CType(Me.Label261,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label261"
        Me.Label261.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; ddo-char-set: 1"
        CType(Me.Label261,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label261.Text = "Tiene Preguntas?  Llame al representante de la Agencia que se menciona arriba.  Us" &
    "ted también puede llamar si piensa que esta notificación está equivocada o conti" &
    "ene algo equivocado."
        CType(Me.Label261,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.291667!
        CType(Me.Label261,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.791667!
        CType(Me.Label262,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.53125!
        Me.Label262.HyperLink = Nothing
        CType(Me.Label262,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.958333!
        CType(Me.Label262,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label262"
        Me.Label262.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; ddo-char-set: 1"
        CType(Me.Label262,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label262.Text = "Audencia con el Estado:  Si usted piensa que esta notificación está equivocada o n" &
    "o es justa, Usted puede pedir una audencia.  El reverso de esta página le dirá c" &
    "ómo."
        CType(Me.Label262,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.96875!
        CType(Me.Label262,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.791667!
        CType(Me.Text274,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FamilyName"
        CType(Me.Text274,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Text274,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.333!
        CType(Me.Text274,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text274"
        Me.Text274.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap" &
    ""
        CType(Me.Text274,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text274.Text = "FamilyName"
        CType(Me.Text274,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5833333!
        CType(Me.Text274,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.417!
        CType(Me.Text275,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "CaseNumber"
        CType(Me.Text275,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Text275,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.333!
        CType(Me.Text275,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text275"
        Me.Text275.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap" &
    ""
        CType(Me.Text275,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text275.Text = "CaseNumber"
        CType(Me.Text275,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7916667!
        CType(Me.Text275,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.417!
        CType(Me.Text276,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "SpecialistName"
        CType(Me.Text276,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Text276,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.333!
        CType(Me.Text276,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text276"
        Me.Text276.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap" &
    ""
        CType(Me.Text276,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text276.Text = "SpecialistName"
        CType(Me.Text276,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.9900001!
        CType(Me.Text276,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.417!
        CType(Me.Text277,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyName"
        CType(Me.Text277,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Text277,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.333!
        CType(Me.Text277,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text277"
        Me.Text277.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap" &
    ""
        CType(Me.Text277,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text277.Text = "AgencyName"
        CType(Me.Text277,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.416667!
        CType(Me.Text277,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.416306!
        CType(Me.Text278,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyPhone"
        CType(Me.Text278,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Text278,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.333!
        CType(Me.Text278,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text278"
        Me.Text278.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap" &
    ""
        CType(Me.Text278,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text278.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        CType(Me.Text278,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.625!
        CType(Me.Text278,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.416306!
        CType(Me.Text279,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyStreetAddress"
        CType(Me.Text279,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Text279,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.333!
        CType(Me.Text279,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text279"
        Me.Text279.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap" &
    ""
        CType(Me.Text279,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text279.Text = "AgencyStreetAddress"
        CType(Me.Text279,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.864583!
        CType(Me.Text279,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.416306!
        CType(Me.Text280,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyCityStateZipFormatted"
        CType(Me.Text280,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.Text280,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.333!
        CType(Me.Text280,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text280"
        Me.Text280.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: norma" &
    "l; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap" &
    ""
        CType(Me.Text280,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text280.Text = "AgencyCityStateZip"
        CType(Me.Text280,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.072917!
        CType(Me.Text280,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.416306!
        CType(Me.Label0,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3541667!
        Me.Label0.HyperLink = Nothing
        CType(Me.Label0,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        CType(Me.Label0,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 20pt; font-weight: bold; text-align: left"
        CType(Me.Label0,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label0.Text = "NOTIFICACION DE ACCIÓN"
        CType(Me.Label0,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0!
        CType(Me.Label0,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.84375!
        CType(Me.Label1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        CType(Me.Label1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.1875!
        CType(Me.Label1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        CType(Me.Label1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label1.Text = "CALWORKS Cuidado Infantil - STAGE 1"
        CType(Me.Label1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.08333334!
        CType(Me.Label1,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.541667!
        CType(Me.Line284,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
    End Sub

End Class
