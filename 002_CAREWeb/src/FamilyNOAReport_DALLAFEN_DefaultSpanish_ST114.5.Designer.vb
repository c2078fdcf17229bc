Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_DefaultSpanish_ST114))
        '
        'CheckBox6
        '
        Me.CheckBox6.Top = 7.007!
        Me.CheckBox6.Width = 0.1806!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "RateChanged"
        Me.CheckBox7.Height = 0.125!
        Me.CheckBox7.Left = 0.0409666!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = "font-size: 10.2pt; ddo-char-set: 0"
        Me.CheckBox7.Text = "CheckBox6"
        Me.CheckBox7.Top = 8.302867!
        Me.CheckBox7.Width = 0.1806!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "ProviderChanged"
        Me.CheckBox8.Height = 0.125!
        Me.CheckBox8.Left = 0.0409666!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = "font-size: 10.2pt; ddo-char-set: 0"
        Me.CheckBox8.Text = "CheckBox7"
        Me.CheckBox8.Top = 8.479966!
        Me.CheckBox8.Width = 0.1806!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "HoursChanged"
        Me.CheckBox11.Height = 0.125!
        Me.CheckBox11.Left = 0.0409666!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = "font-size: 10.2pt; ddo-char-set: 0"
        Me.CheckBox11.Text = "CheckBox8"
        Me.CheckBox11.Top = 8.834069!
        Me.CheckBox11.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "AgeChanged"
        Me.CheckBox16.Height = 0.125!
        Me.CheckBox16.Left = 0.0409666!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = "font-size: 10.2pt; ddo-char-set: 0"
        Me.CheckBox16.Text = "CheckBox16"
        Me.CheckBox16.Top = 8.656966!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "Other"
        Me.CheckBox17.Height = 0.125!
        Me.CheckBox17.Left = 0.0409666!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = "font-size: 10.2pt; ddo-char-set: 0"
        Me.CheckBox17.Text = "CheckBox17"
        Me.CheckBox17.Top = 9.365367!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "ChangeRequested"
        Me.CheckBox12.Height = 0.125!
        Me.CheckBox12.Left = 0.0409666!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = "font-size: 10.2pt; ddo-char-set: 0"
        Me.CheckBox12.Text = "CheckBox18"
        Me.CheckBox12.Top = 9.188268!
        Me.CheckBox12.Width = 0.1806!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "ChangedPaymentLimits"
        Me.CheckBox13.Height = 0.125!
        Me.CheckBox13.Left = 0.0409666!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = "font-size: 10.2pt; ddo-char-set: 0"
        Me.CheckBox13.Text = "CheckBox19"
        Me.CheckBox13.Top = 9.011168!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "CalWORKsMethod"
        Me.CheckBox14.Height = 0.125!
        Me.CheckBox14.Left = 1.608!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = "CheckBox1"
        Me.CheckBox14.Top = 5.973!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "CalLearnProvider"
        Me.CheckBox15.Height = 0.125!
        Me.CheckBox15.Left = 0.876!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = "CheckBox1"
        Me.CheckBox15.Top = 7.007!
        Me.CheckBox15.Width = 0.1806!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.148!
        Me.TextBox2.Left = 0.7304997!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-size: 8pt; text-align: center; text-decoration: none; ddo-char-set: 1"
        Me.TextBox2.Text = "Fecha"
        Me.TextBox2.Top = 3.933001!
        Me.TextBox2.Width = 1.094!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "OtherDescription"
        Me.TextBox9.Height = 0.2!
        Me.TextBox9.Left = 0.645!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-family: Arial; font-size: 10.2pt; text-decoration: none; white-space: inher" &
    "it; ddo-char-set: 0; ddo-wrap-mode: inherit"
        Me.TextBox9.Text = "OtherDescription"
        Me.TextBox9.Top = 9.365!
        Me.TextBox9.Width = 3.041!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "ProviderName"
        Me.TextBox12.Height = 0.15!
        Me.TextBox12.Left = 0.167!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "font-family: Arial; font-size: 10.2pt; white-space: nowrap; ddo-char-set: 1; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox12.Text = "ProviderOld"
        Me.TextBox12.Top = 7.132!
        Me.TextBox12.Width = 2.228!
        '
        'TextBox16
        '
        Me.TextBox16.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox16.DataField = "RateOld"
        Me.TextBox16.Height = 0.2!
        Me.TextBox16.Left = 0.3026667!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "font-family: Arial; font-size: 10.2pt; white-space: nowrap; ddo-char-set: 1; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox16.Text = "RateOld"
        Me.TextBox16.Top = 5.195333!
        Me.TextBox16.Width = 0.7220001!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "RateTypeOld"
        Me.TextBox17.Height = 0.2!
        Me.TextBox17.Left = 1.351!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "font-family: Arial; font-size: 10.2pt; white-space: nowrap; ddo-char-set: 1; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox17.Text = "RateTypeOld"
        Me.TextBox17.Top = 5.195333!
        Me.TextBox17.Width = 0.4836668!
        '
        'TextBox18
        '
        Me.TextBox18.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox18.DataField = "RateNew"
        Me.TextBox18.Height = 0.2!
        Me.TextBox18.Left = 2.119667!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "font-family: Arial; font-size: 10.2pt; white-space: nowrap; ddo-char-set: 1; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox18.Text = "RateNew"
        Me.TextBox18.Top = 5.195333!
        Me.TextBox18.Width = 0.5379996!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "StartDate"
        Me.TextBox20.Height = 0.138!
        Me.TextBox20.Left = 0.8144997!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = resources.GetString("TextBox20.OutputFormat")
        Me.TextBox20.Style = "font-family: Arial; font-size: 10.2pt; text-align: center; ddo-char-set: 1"
        Me.TextBox20.Text = "StartDate"
        Me.TextBox20.Top = 3.795001!
        Me.TextBox20.Width = 0.9189999!
        '
        'Children
        '
        Me.Children.CloseBorder = False
        Me.Children.Height = 0.2170002!
        Me.Children.Left = 0.075!
        Me.Children.Name = "Children"
        Me.Children.Report = Nothing
        Me.Children.ReportName = "Children"
        Me.Children.Top = 3.403!
        Me.Children.Visible = False
        Me.Children.Width = 3.448!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "StartDate"
        Me.TextBox8.Height = 0.1350004!
        Me.TextBox8.Left = 0.303!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "font-family: Arial; font-size: 10.2pt; text-align: center; white-space: nowrap; d" &
    "do-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox8.Text = "OldProviderPayDate"
        Me.TextBox8.Top = 7.332!
        Me.TextBox8.Width = 0.7759999!
        '
        'TextBox14
        '
        Me.TextBox14.Height = 0.1666667!
        Me.TextBox14.Left = 0.108!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; white-s" &
    "pace: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "Nombre del (de los) niño(s)"
        Me.TextBox14.Top = 4.433!
        Me.TextBox14.Width = 3.2345!
        '
        'Line18
        '
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 0.08699993!
        Me.Line18.LineWeight = 0.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 4.395!
        Me.Line18.Width = 3.461!
        Me.Line18.X1 = 0.08699993!
        Me.Line18.X2 = 3.548!
        Me.Line18.Y1 = 4.395!
        Me.Line18.Y2 = 4.395!
        '
        'Text335
        '
        Me.Text335.DataField = "County"
        Me.Text335.Height = 0.185!
        Me.Text335.HyperLink = "County"
        Me.Text335.Left = 6.15!
        Me.Text335.Name = "Text335"
        Me.Text335.Style = "color: Black; font-family: Arial; font-weight: bold; text-align: center; ddo-char" &
    "-set: 1"
        Me.Text335.Tag = ""
        Me.Text335.Text = Nothing
        Me.Text335.Top = 0.292!
        Me.Text335.Width = 1.583333!
        '
        'txtPrimaryParentCityStateZip
        '
        Me.txtPrimaryParentCityStateZip.DataField = "CityStateZip"
        Me.txtPrimaryParentCityStateZip.Height = 0.2083333!
        Me.txtPrimaryParentCityStateZip.HyperLink = "CityStateZip"
        Me.txtPrimaryParentCityStateZip.Left = 0.3213334!
        Me.txtPrimaryParentCityStateZip.Name = "txtPrimaryParentCityStateZip"
        Me.txtPrimaryParentCityStateZip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentCityStateZip.Tag = ""
        Me.txtPrimaryParentCityStateZip.Text = "=([CityState]) & "" "" & ([ZipCode])"
        Me.txtPrimaryParentCityStateZip.Top = 2.852666!
        Me.txtPrimaryParentCityStateZip.Width = 3.625!
        '
        'Label0
        '
        Me.Label0.Height = 0.2909999!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.05999938!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label0.Tag = ""
        Me.Label0.Text = "AVISO DE ACCIÓN"
        Me.Label0.Top = 0.2920001!
        Me.Label0.Width = 3.43!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.656998!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-alig" &
    "n: left; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Fecha del aviso           :"
        Me.Label4.Top = 0.5420003!
        Me.Label4.Width = 1.356001!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 5.054666!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.6979167!
        Me.Line5.Width = 2.750001!
        Me.Line5.X1 = 5.054666!
        Me.Line5.X2 = 7.804667!
        Me.Line5.Y1 = 0.6979167!
        Me.Line5.Y2 = 0.6979167!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 5.054666!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.8645833!
        Me.Line6.Width = 2.750001!
        Me.Line6.X1 = 5.054666!
        Me.Line6.X2 = 7.804667!
        Me.Line6.Y1 = 0.8645833!
        Me.Line6.Y2 = 0.8645833!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.675999!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Número del caso         :"
        Me.Label6.Top = 0.875!
        Me.Label6.Width = 1.337001!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 5.054666!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 1.03125!
        Me.Line7.Width = 2.750001!
        Me.Line7.X1 = 5.054666!
        Me.Line7.X2 = 7.804667!
        Me.Line7.Y1 = 1.03125!
        Me.Line7.Y2 = 1.03125!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 5.054666!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.208333!
        Me.Line9.Width = 2.750001!
        Me.Line9.X1 = 5.054666!
        Me.Line9.X2 = 7.804667!
        Me.Line9.Y1 = 1.208333!
        Me.Line9.Y2 = 1.208333!
        '
        'Label2
        '
        Me.Label2.Height = 0.1670001!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.675999!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Teléfono                      :"
        Me.Label2.Top = 1.375!
        Me.Label2.Width = 1.337001!
        '
        'Label16
        '
        Me.Label16.Height = 0.2290001!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.675999!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Dirección                     :"
        Me.Label16.Top = 1.521!
        Me.Label16.Width = 1.337001!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.113!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label25.Tag = ""
        Me.Label25.Text = "(ADDRESSEE)"
        Me.Label25.Top = 2.061!
        Me.Label25.Width = 1.166667!
        '
        'Line27
        '
        Me.Line27.Height = 0.0!
        Me.Line27.Left = 0.2796667!
        Me.Line27.LineWeight = 0.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Tag = ""
        Me.Line27.Top = 2.311!
        Me.Line27.Width = 0.2916664!
        Me.Line27.X1 = 0.2796667!
        Me.Line27.X2 = 0.5713331!
        Me.Line27.Y1 = 2.311!
        Me.Line27.Y2 = 2.311!
        '
        'Line29
        '
        Me.Line29.Height = 0.0!
        Me.Line29.Left = 0.2796667!
        Me.Line29.LineWeight = 0.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 3.09225!
        Me.Line29.Width = 0.2916664!
        Me.Line29.X1 = 0.2796667!
        Me.Line29.X2 = 0.5713331!
        Me.Line29.Y1 = 3.09225!
        Me.Line29.Y2 = 3.09225!
        '
        'Line30
        '
        Me.Line30.Height = 0.2916658!
        Me.Line30.Left = 0.293!
        Me.Line30.LineWeight = 0.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 2.311!
        Me.Line30.Width = 0.0!
        Me.Line30.X1 = 0.293!
        Me.Line30.X2 = 0.293!
        Me.Line30.Y1 = 2.311!
        Me.Line30.Y2 = 2.602666!
        '
        'Line31
        '
        Me.Line31.Height = 0.0!
        Me.Line31.Left = 3.696334!
        Me.Line31.LineWeight = 0.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Tag = ""
        Me.Line31.Top = 3.09225!
        Me.Line31.Width = 0.291666!
        Me.Line31.X1 = 3.696334!
        Me.Line31.X2 = 3.988!
        Me.Line31.Y1 = 3.09225!
        Me.Line31.Y2 = 3.09225!
        '
        'Line32
        '
        Me.Line32.Height = 0.2916658!
        Me.Line32.Left = 3.997!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 2.311!
        Me.Line32.Width = 0.0!
        Me.Line32.X1 = 3.997!
        Me.Line32.X2 = 3.997!
        Me.Line32.Y1 = 2.311!
        Me.Line32.Y2 = 2.602666!
        '
        'Line33
        '
        Me.Line33.Height = 0.0!
        Me.Line33.Left = 3.696334!
        Me.Line33.LineWeight = 0.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 2.311!
        Me.Line33.Width = 0.291666!
        Me.Line33.X1 = 3.696334!
        Me.Line33.X2 = 3.988!
        Me.Line33.Y1 = 2.311!
        Me.Line33.Y2 = 2.311!
        '
        'Text295
        '
        Me.Text295.DataField = "NOADate"
        Me.Text295.Height = 0.1673335!
        Me.Text295.Left = 5.096333!
        Me.Text295.Name = "Text295"
        Me.Text295.OutputFormat = resources.GetString("Text295.OutputFormat")
        Me.Text295.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Text295.Tag = ""
        Me.Text295.Text = "NOADate"
        Me.Text295.Top = 0.5416665!
        Me.Text295.Width = 2.583333!
        '
        'txtPrimaryParentName
        '
        Me.txtPrimaryParentName.DataField = "FamilyName"
        Me.txtPrimaryParentName.Height = 0.1666668!
        Me.txtPrimaryParentName.Left = 5.096333!
        Me.txtPrimaryParentName.Name = "txtPrimaryParentName"
        Me.txtPrimaryParentName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentName.Tag = ""
        Me.txtPrimaryParentName.Text = "FamilyName"
        Me.txtPrimaryParentName.Top = 0.7083333!
        Me.txtPrimaryParentName.Width = 2.583333!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "CaseNumber"
        Me.txtFamilyID.Height = 0.1347222!
        Me.txtFamilyID.Left = 5.096333!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "CaseNumber"
        Me.txtFamilyID.Top = 0.875!
        Me.txtFamilyID.Width = 2.583333!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.1767497!
        Me.txtSpecialist.Left = 5.096333!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 1.042!
        Me.txtSpecialist.Width = 2.583333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1669999!
        Me.txtAgencyPhone.Left = 5.096!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"") & "" "" & [AgencyExtension]"
        Me.txtAgencyPhone.Top = 1.375!
        Me.txtAgencyPhone.Width = 2.583333!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyStreetAddress"
        Me.txtAgencyAddress.Height = 0.171333!
        Me.txtAgencyAddress.Left = 5.096333!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyStreetAddress"
        Me.txtAgencyAddress.Top = 1.541667!
        Me.txtAgencyAddress.Width = 2.583333!
        '
        'txtAgencyCityStateZip
        '
        Me.txtAgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Height = 0.2009999!
        Me.txtAgencyCityStateZip.Left = 5.096001!
        Me.txtAgencyCityStateZip.Name = "txtAgencyCityStateZip"
        Me.txtAgencyCityStateZip.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtAgencyCityStateZip.Tag = ""
        Me.txtAgencyCityStateZip.Text = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Top = 1.75!
        Me.txtAgencyCityStateZip.Width = 2.583333!
        '
        'Text236
        '
        Me.Text236.DataField = "FamilyName"
        Me.Text236.Height = 0.2083333!
        Me.Text236.Left = 0.3213334!
        Me.Text236.Name = "Text236"
        Me.Text236.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text236.Tag = ""
        Me.Text236.Text = "FamilyName"
        Me.Text236.Top = 2.352666!
        Me.Text236.Width = 3.625!
        '
        'txtPrimaryParentAddress
        '
        Me.txtPrimaryParentAddress.DataField = "StreetAddress"
        Me.txtPrimaryParentAddress.Height = 0.2083333!
        Me.txtPrimaryParentAddress.Left = 0.3213334!
        Me.txtPrimaryParentAddress.Name = "txtPrimaryParentAddress"
        Me.txtPrimaryParentAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentAddress.Tag = ""
        Me.txtPrimaryParentAddress.Text = "StreetAddress"
        Me.txtPrimaryParentAddress.Top = 2.602666!
        Me.txtPrimaryParentAddress.Width = 3.625!
        '
        'Line298
        '
        Me.Line298.Height = 0.0!
        Me.Line298.Left = 5.038001!
        Me.Line298.LineWeight = 0.0!
        Me.Line298.Name = "Line298"
        Me.Line298.Tag = ""
        Me.Line298.Top = 1.951!
        Me.Line298.Width = 2.749999!
        Me.Line298.X1 = 5.038001!
        Me.Line298.X2 = 7.788!
        Me.Line298.Y1 = 1.951!
        Me.Line298.Y2 = 1.951!
        '
        'Label302
        '
        Me.Label302.Height = 0.1666667!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 3.656998!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label302.Tag = ""
        Me.Label302.Text = "Nombre del caso         :"
        Me.Label302.Top = 0.7079999!
        Me.Label302.Width = 1.356001!
        '
        'Label303
        '
        Me.Label303.Height = 0.177!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 3.656998!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label303.Tag = ""
        Me.Label303.Text = "Nombre del trabajador :"
        Me.Label303.Top = 1.042!
        Me.Label303.Width = 1.356001!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666671!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.666!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Número del trabajador :"
        Me.Label14.Top = 1.208333!
        Me.Label14.Width = 1.347001!
        '
        'Line328
        '
        Me.Line328.Height = 0.0!
        Me.Line328.Left = 5.060999!
        Me.Line328.LineWeight = 0.0!
        Me.Line328.Name = "Line328"
        Me.Line328.Tag = ""
        Me.Line328.Top = 1.375!
        Me.Line328.Width = 2.750001!
        Me.Line328.X1 = 5.060999!
        Me.Line328.X2 = 7.811!
        Me.Line328.Y1 = 1.375!
        Me.Line328.Y2 = 1.375!
        '
        'Label300
        '
        Me.Label300.Height = 0.2083333!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 4.829998!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: right; ddo-char-set: 1"
        Me.Label300.Tag = ""
        Me.Label300.Text = "CONDADO DE"
        Me.Label300.Top = 0.2920001!
        Me.Label300.Width = 1.183!
        '
        'Label21
        '
        Me.Label21.Height = 0.4580001!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.05999938!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label21.Tag = ""
        Me.Label21.Text = "CAMBIO EN EL CUIDADO INFANTIL"
        Me.Label21.Top = 0.628!
        Me.Label21.Width = 3.434!
        '
        'Label301
        '
        Me.Label301.Height = 0.235!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.096!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "State of California – Health and Human Services Agency                                                                      California Department of Social Services"
        Me.Label301.Top = 0.0!
        Me.Label301.Width = 7.903!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 5.038001!
        Me.Line15.LineWeight = 0.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 1.542!
        Me.Line15.Width = 2.749999!
        Me.Line15.X1 = 5.038001!
        Me.Line15.X2 = 7.788!
        Me.Line15.Y1 = 1.542!
        Me.Line15.Y2 = 1.542!
        '
        'Line17
        '
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 5.054998!
        Me.Line17.LineWeight = 0.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 1.713!
        Me.Line17.Width = 2.750001!
        Me.Line17.X1 = 5.054998!
        Me.Line17.X2 = 7.804999!
        Me.Line17.Y1 = 1.713!
        Me.Line17.Y2 = 1.713!
        '
        'Label22
        '
        Me.Label22.Height = 0.2083333!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.520998!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label22.Tag = ""
        Me.Label22.Text = "¿Tiene preguntas? Comuníquese con su trabajador."
        Me.Label22.Top = 2.042!
        Me.Label22.Width = 3.252!
        '
        'Label65
        '
        Me.Label65.Height = 0.2083333!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 4.281292!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label65.Tag = ""
        Me.Label65.Text = "Audiencia con el Estado: "
        Me.Label65.Top = 2.269001!
        Me.Label65.Width = 1.382668!
        '
        'Label70
        '
        Me.Label70.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Height = 1.526334!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 4.094999!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: bold; text-align:" &
    " left; ddo-char-set: 1"
        Me.Label70.Tag = ""
        Me.Label70.Text = resources.GetString("Label70.Text")
        Me.Label70.Top = 2.268666!
        Me.Label70.Width = 3.799!
        '
        'Line19
        '
        Me.Line19.Height = 0.2916658!
        Me.Line19.Left = 0.2879993!
        Me.Line19.LineWeight = 0.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 2.801!
        Me.Line19.Width = 0.0!
        Me.Line19.X1 = 0.2879993!
        Me.Line19.X2 = 0.2879993!
        Me.Line19.Y1 = 2.801!
        Me.Line19.Y2 = 3.092666!
        '
        'TextBox22
        '
        Me.TextBox22.Height = 0.148!
        Me.TextBox22.Left = 0.321!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "font-size: 8pt; text-align: center; text-decoration: none; ddo-char-set: 1"
        Me.TextBox22.Text = "Fecha"
        Me.TextBox22.Top = 7.928!
        Me.TextBox22.Width = 1.094!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 4.038!
        Me.Line20.LineWeight = 3.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 7.617001!
        Me.Line20.Width = 3.693!
        Me.Line20.X1 = 4.038!
        Me.Line20.X2 = 7.731!
        Me.Line20.Y1 = 7.617001!
        Me.Line20.Y2 = 7.617001!
        '
        'Page_3Footer
        '
        Me.Page_3Footer.CanGrow = False
        Me.Page_3Footer.Height = 0.0!
        Me.Page_3Footer.KeepTogether = True
        Me.Page_3Footer.Name = "Page_3Footer"
        '
        'txtRateUnits2
        '
        Me.txtRateUnits2.CanGrow = False
        Me.txtRateUnits2.DataField = "X2"
        Me.txtRateUnits2.Height = 0.15625!
        Me.txtRateUnits2.Left = 0.83!
        Me.txtRateUnits2.Name = "txtRateUnits2"
        Me.txtRateUnits2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRateUnits2.Tag = ""
        Me.txtRateUnits2.Text = "X2"
        Me.txtRateUnits2.Top = 3.092!
        Me.txtRateUnits2.Width = 0.7083333!
        '
        'txtProviderName2
        '
        Me.txtProviderName2.CanGrow = False
        Me.txtProviderName2.DataField = "ProviderName2"
        Me.txtProviderName2.Height = 0.1984166!
        Me.txtProviderName2.Left = 1.576!
        Me.txtProviderName2.Name = "txtProviderName2"
        Me.txtProviderName2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtProviderName2.Tag = ""
        Me.txtProviderName2.Text = "ProviderName2"
        Me.txtProviderName2.Top = 3.781!
        Me.txtProviderName2.Width = 2.979167!
        '
        'Label5
        '
        Me.Label5.Height = 0.235!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.083!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "State of California – Health and Human Services Agency                                                                      California Department of Social Services"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 7.903!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.04100001!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.2350001!
        Me.Line1.Width = 7.917!
        Me.Line1.X1 = 0.04100001!
        Me.Line1.X2 = 7.958!
        Me.Line1.Y1 = 0.2350001!
        Me.Line1.Y2 = 0.2350001!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.04100001!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.27!
        Me.Line2.Width = 7.917!
        Me.Line2.X1 = 0.04100001!
        Me.Line2.X2 = 7.958!
        Me.Line2.Y1 = 0.27!
        Me.Line2.Y2 = 0.27!
        '
        'Label63
        '
        Me.Label63.Height = 0.2083333!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.122!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 0"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Niño(s):"
        Me.Label63.Top = 0.79!
        Me.Label63.Width = 0.9165834!
        '
        'Line55
        '
        Me.Line55.Height = 0.0!
        Me.Line55.Left = 0.7886689!
        Me.Line55.LineWeight = 0.0!
        Me.Line55.Name = "Line55"
        Me.Line55.Tag = ""
        Me.Line55.Top = 0.9566679!
        Me.Line55.Width = 3.249998!
        Me.Line55.X1 = 0.7886689!
        Me.Line55.X2 = 4.038667!
        Me.Line55.Y1 = 0.9566679!
        Me.Line55.Y2 = 0.9566679!
        '
        'Line56
        '
        Me.Line56.Height = 0.0!
        Me.Line56.Left = 0.7886689!
        Me.Line56.LineWeight = 0.0!
        Me.Line56.Name = "Line56"
        Me.Line56.Tag = ""
        Me.Line56.Top = 1.165!
        Me.Line56.Width = 0.7708322!
        Me.Line56.X1 = 0.7886689!
        Me.Line56.X2 = 1.559501!
        Me.Line56.Y1 = 1.165!
        Me.Line56.Y2 = 1.165!
        '
        'Line57
        '
        Me.Line57.Height = 0.0!
        Me.Line57.Left = 0.805!
        Me.Line57.LineWeight = 0.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Tag = ""
        Me.Line57.Top = 1.456833!
        Me.Line57.Width = 0.770832!
        Me.Line57.X1 = 0.805!
        Me.Line57.X2 = 1.575832!
        Me.Line57.Y1 = 1.456833!
        Me.Line57.Y2 = 1.456833!
        '
        'Line58
        '
        Me.Line58.Height = 0.0!
        Me.Line58.Left = 0.789!
        Me.Line58.LineWeight = 0.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Tag = ""
        Me.Line58.Top = 1.772833!
        Me.Line58.Width = 0.770832!
        Me.Line58.X1 = 0.789!
        Me.Line58.X2 = 1.559832!
        Me.Line58.Y1 = 1.772833!
        Me.Line58.Y2 = 1.772833!
        '
        'Line59
        '
        Me.Line59.Height = 0.0!
        Me.Line59.Left = 1.861915!
        Me.Line59.LineWeight = 0.0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 1.772833!
        Me.Line59.Width = 0.9687501!
        Me.Line59.X1 = 1.861915!
        Me.Line59.X2 = 2.830665!
        Me.Line59.Y1 = 1.772833!
        Me.Line59.Y2 = 1.772833!
        '
        'Label342
        '
        Me.Label342.Height = 0.2355835!
        Me.Label342.HyperLink = Nothing
        Me.Label342.Left = 1.559832!
        Me.Label342.Name = "Label342"
        Me.Label342.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label342.Tag = ""
        Me.Label342.Text = "por"
        Me.Label342.Top = 1.637417!
        Me.Label342.Width = 0.25!
        '
        'Label343
        '
        Me.Label343.Height = 0.2083333!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 0.622001!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label343.Tag = ""
        Me.Label343.Text = "$"
        Me.Label343.Top = 0.9983339!
        Me.Label343.Width = 0.125!
        '
        'Label344
        '
        Me.Label344.Height = 0.1979167!
        Me.Label344.HyperLink = Nothing
        Me.Label344.Left = 0.305!
        Me.Label344.Name = "Label344"
        Me.Label344.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 1"

    End Sub

End Class
