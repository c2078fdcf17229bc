Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary> 
    ''' Required method for designer support - do not modify 
    ''' the contents of this method with the code editor. 
    ''' </summary> 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST112))
        Dim OleDbDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.Line353.Tag = ""
        Me.Line353.Top = 5.572917!
        Me.Line353.Width = 3.625!
        Me.Line353.X1 = 0.1458333!
        Me.Line353.X2 = 3.770833!
        Me.Line353.Y1 = 5.572917!
        Me.Line353.Y2 = 5.572917!
        Me.Line354.Height = 0!
        Me.Line354.Left = 0.1458333!
        Me.Line354.LineWeight = 0.0!
        Me.Line354.Name = "Line354"
        Me.Line354.Tag = ""
        Me.Line354.Top = 6.072917!
        Me.Line354.Width = 3.614584!
        Me.Line354.X1 = 0.1458333!
        Me.Line354.X2 = 3.760417!
        Me.Line354.Y1 = 6.072917!
        Me.Line354.Y2 = 6.072917!
        Me.Line355.Height = 0!
        Me.Line355.Left = 0.1458333!
        Me.Line355.LineWeight = 0.0!
        Me.Line355.Name = "Line355"
        Me.Line355.Tag = ""
        Me.Line355.Top = 6.572917!
        Me.Line355.Width = 3.614584!
        Me.Line355.X1 = 0.1458333!
        Me.Line355.X2 = 3.760417!
        Me.Line355.Y1 = 6.572917!
        Me.Line355.Y2 = 6.572917!
        Me.Line356.Height = 0.260417!
        Me.Line356.Left = 3.760417!
        Me.Line356.LineWeight = 0.0!
        Me.Line356.Name = "Line356"
        Me.Line356.Tag = ""
        Me.Line356.Top = 5.322917!
        Me.Line356.Width = 0.0!
        Me.Line356.X1 = 3.760417!
        Me.Line356.X2 = 3.760417!
        Me.Line356.Y1 = 5.322917!
        Me.Line356.Y2 = 5.583334!
        Me.Line358.Height = 0!
        Me.Line358.Left = 0.1458333!
        Me.Line358.LineWeight = 0.0!
        Me.Line358.Name = "Line358"
        Me.Line358.Tag = ""
        Me.Line358.Top = 5.322917!
        Me.Line358.Width = 3.614584!
        Me.Line358.X1 = 0.1458333!
        Me.Line358.X2 = 3.760417!
        Me.Line358.Y1 = 5.322917!
        Me.Line358.Y2 = 5.322917!
        Me.Line359.Height = 0.260417!
        Me.Line359.Left = 3.760417!
        Me.Line359.LineWeight = 0.0!
        Me.Line359.Name = "Line359"
        Me.Line359.Tag = ""
        Me.Line359.Top = 5.822917!
        Me.Line359.Width = 0.0!
        Me.Line359.X1 = 3.760417!
        Me.Line359.X2 = 3.760417!
        Me.Line359.Y1 = 5.822917!
        Me.Line359.Y2 = 6.083334!
        Me.Line360.Height = 0!
        Me.Line360.Left = 0.1458333!
        Me.Line360.LineWeight = 0.0!
        Me.Line360.Name = "Line360"
        Me.Line360.Tag = ""
        Me.Line360.Top = 5.822917!
        Me.Line360.Width = 3.614584!
        Me.Line360.X1 = 0.1458333!
        Me.Line360.X2 = 3.760417!
        Me.Line360.Y1 = 5.822917!
        Me.Line360.Y2 = 5.822917!
        Me.Line361.Height = 0.260417!
        Me.Line361.Left = 3.760417!
        Me.Line361.LineWeight = 0.0!
        Me.Line361.Name = "Line361"
        Me.Line361.Tag = ""
        Me.Line361.Top = 6.322917!
        Me.Line361.Width = 0.0!
        Me.Line361.X1 = 3.760417!
        Me.Line361.X2 = 3.760417!
        Me.Line361.Y1 = 6.322917!
        Me.Line361.Y2 = 6.583334!
        Me.Line362.Height = 0!
        Me.Line362.Left = 0.1458333!
        Me.Line362.LineWeight = 0.0!
        Me.Line362.Name = "Line362"
        Me.Line362.Tag = ""
        Me.Line362.Top = 6.322917!
        Me.Line362.Width = 3.614584!
        Me.Line362.X1 = 0.1458333!
        Me.Line362.X2 = 3.760417!
        Me.Line362.Y1 = 6.322917!
        Me.Line362.Y2 = 6.322917!
        Me.Label39.Height = 0.3645833!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 4.083333!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 26pt; font-weight: bold; text-align: left"
        Me.Label39.Tag = ""
        Me.Label39.Text = "."
        Me.Label39.Top = 5.0!
        Me.Label39.Width = 0.125!
        Me.Label40.Height = 0.375!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 4.083333!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 26pt; font-weight: bold; text-align: left"
        Me.Label40.Tag = ""
        Me.Label40.Text = "."
        Me.Label40.Top = 5.6875!
        Me.Label40.Width = 0.125!
        Me.Label263.Height = 0.6666667!
        Me.Label263.HyperLink = Nothing
        Me.Label263.Left = 4.083333!
        Me.Label263.Name = "Label263"
        Me.Label263.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label263.Tag = ""
        Me.Label263.Text = "USTED TIENE QUE DECIRNOS ANTES DE QUE CAMBIE DE PROVEEDOR DE CUIDADO INFANTIL A M" &
    "ENOS QUE SEA UNA EMERGENCIA O PODRÍAMOS NO APROBAR NI PAGAR AL NUEVO PROVEEDOR."
        Me.Label263.Top = 3.833333!
        Me.Label263.Width = 3.895668!
        Me.Label300.Height = 0.5104167!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 4.083333!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Si usted ha seleccionado un nuevo proveedor al que se le requiere que se registre c" &
    "on Trustline, este proveedor no es elegible para pago hasta que esté registrado " &
    "con Trustline."
        Me.Label300.Top = 4.5!
        Me.Label300.Width = 3.895668!
        Me.Label301.Height = 0.6666667!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 4.25!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "Si usted elige el cuidado infantil en su casa (cuidado en casa), usted es el emplea" &
    "dor y es responsable por el impuesto del seguro social, seguro del estado e impu" &
    "estos para el desempleo."
        Me.Label301.Top = 5.21875!
        Me.Label301.Width = 3.677083!
        Me.Label302.Height = 0.5416667!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 4.25!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label302.Tag = ""
        Me.Label302.Text = "Si usted no elige cuidado infantil en casa, el proveedor es responsable de reportar" &
    " los ingresos y págos de cualquier impuesto federal o estatal por los ingresos."
        Me.Label302.Top = 5.916667!
        Me.Label302.Width = 3.708333!
        Me.Label303.Height = 0.9791667!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 4.25!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label303.Tag = ""
        Me.Label303.Text = resources.GetString("Label303.Text")
        Me.Label303.Top = 6.458334!
        Me.Label303.Width = 3.729167!
        Me.Label309.Height = 0.5416667!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 4.25!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label309.Tag = ""
        Me.Label309.Text = "Si marca este casillero, usted no recibirá otra notificación informándole cuando t" &
    "erminan sus pagos porque su actividad/programa aprobado dura menos de 30 días."
        Me.Label309.Top = 7.458334!
        Me.Label309.Width = 3.708333!
        Me.Label295.Height = 0.1770833!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 4.083333!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label295.Tag = ""
        Me.Label295.Text = "RECORDATORIOS"
        Me.Label295.Top = 5.041667!
        Me.Label295.Width = 3.895668!
        Me.Label323.Height = 0.375!
        Me.Label323.HyperLink = Nothing
        Me.Label323.Left = 4.083333!
        Me.Label323.Name = "Label323"
        Me.Label323.Style = "color: Black; font-size: 26pt; font-weight: bold; text-align: left"
        Me.Label323.Tag = ""
        Me.Label323.Text = "."
        Me.Label323.Top = 6.21875!
        Me.Label323.Width = 0.125!
        Me.Text365.CanGrow = False
        Me.Text365.DataField = "OtherRateDescription1"
        Me.Text365.Height = 0.1666667!
        Me.Text365.Left = 4.083333!
        Me.Text365.Name = "Text365"
        Me.Text365.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.Text365.Tag = ""
        Me.Text365.Text = "OtherRateDescription1"
        Me.Text365.Top = 8.583334!
        Me.Text365.Width = 3.791667!
        Me.Text366.CanGrow = False
        Me.Text366.DataField = "OtherRateDescription2"
        Me.Text366.Height = 0.1666667!
        Me.Text366.Left = 4.083333!
        Me.Text366.Name = "Text366"
        Me.Text366.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.Text366.Tag = ""
        Me.Text366.Text = "OtherRateDescription2"
        Me.Text366.Top = 8.791667!
        Me.Text366.Width = 3.791667!
        Me.Text367.CanGrow = False
        Me.Text367.DataField = "OtherRateDescription3"
        Me.Text367.Height = 0.1666667!
        Me.Text367.Left = 4.083333!
        Me.Text367.Name = "Text367"
        Me.Text367.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.Text367.Tag = ""
        Me.Text367.Text = "OtherRateDescription3"
        Me.Text367.Top = 9.0!
        Me.Text367.Width = 3.791667!
        Me.Label317.Height = 0.2916667!
        Me.Label317.HyperLink = Nothing
        Me.Label317.Left = 0.1666667!
        Me.Label317.Name = "Label317"
        Me.Label317.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label317.Tag = ""
        Me.Label317.Text = "Cuando su proveedor exento de licencia ________________________ (nombre) se regi" &
    "stre con Trustline."
        Me.Label317.Top = 7.25!
        Me.Label317.Width = 3.625!
        Me.CheckBox11.DataField = "ActiveChildren"
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 0!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = "CheckBox11"
        Me.CheckBox11.Top = 4.22!
        Me.CheckBox11.Width = 0.125!
        Me.CheckBox12.DataField = "TrustlineRegistered"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = "CheckBox11"
        Me.CheckBox12.Top = 7.26!
        Me.CheckBox12.Width = 0.125!
        Me.CheckBox13.DataField = "LessThan30Days"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 4.0938!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = "CheckBox11"
        Me.CheckBox13.Top = 7.48!
        Me.CheckBox13.Width = 0.125!
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.041667!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Fecha de la notificación:"
        Me.Label11.Top = 0.375!
        Me.Label11.Width = 1.333333!
        Me.Line1.Height = 0!
        Me.Line1.Left = 5.416667!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.5416665!
        Me.Line1.Width = 2.458333!
        Me.Line1.X1 = 5.416667!
        Me.Line1.X2 = 7.875!
        Me.Line1.Y1 = 0.5416665!
        Me.Line1.Y2 = 0.5416665!
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.041667!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Nombre del caso:"
        Me.Label13.Top = 0.5833335!
        Me.Label13.Width = 1.333333!
        Me.Line2.Height = 0!
        Me.Line2.Left = 5.416667!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.75!
        Me.Line2.Width = 2.458333!
        Me.Line2.X1 = 5.416667!
        Me.Line2.X2 = 7.875!
        Me.Line2.Y1 = 0.75!
        Me.Line2.Y2 = 0.75!
        Me.Label15.Height = 0.1666667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.041667!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Número:"
        Me.Label15.Top = 0.7916665!
        Me.Label15.Width = 1.333333!
        Me.Line4.Height = 0!
        Me.Line4.Left = 5.416667!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.9583335!
        Me.Line4.Width = 2.458333!
        Me.Line4.X1 = 5.416667!
        Me.Line4.X2 = 7.875!
        Me.Line4.Y1 = 0.9583335!
        Me.Line4.Y2 = 0.9583335!
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.041667!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Nombre del trabajador:"
        Me.Label23.Top = 1.0!
        Me.Label23.Width = 1.333333!
        Me.Line6.Height = 0!
        Me.Line6.Left = 5.416667!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 1.166667!
        Me.Line6.Width = 2.458333!
        Me.Line6.X1 = 5.416667!
        Me.Line6.X2 = 7.875!
        Me.Line6.Y1 = 1.166667!
        Me.Line6.Y2 = 1.166667!
        Me.Label24.Height = 0.1666667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 4.041667!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Firma del trabajador:"
        Me.Label24.Top = 1.208333!
        Me.Label24.Width = 1.333333!
        Me.Line8.Height = 0!
        Me.Line8.Left = 5.416667!
        Me.Line8.LineWeight = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 1.375!
        Me.Line8.Width = 2.458333!
        Me.Line8.X1 = 5.416667!
        Me.Line8.X2 = 7.875!
        Me.Line8.Y1 = 1.375!
        Me.Line8.Y2 = 1.375!
        Me.Label26.Height = 0.1666667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 4.041667!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Agencia:"
        Me.Label26.Top = 1.416667!
        Me.Label26.Width = 1.333333!
        Me.Line10.Height = 0!
        Me.Line10.Left = 5.416667!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 1.583333!
        Me.Line10.Width = 2.458333!
        Me.Line10.X1 = 5.416667!
        Me.Line10.X2 = 7.875!
        Me.Line10.Y1 = 1.583333!
        Me.Line10.Y2 = 1.583333!
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.041667!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Teléfono:"
        Me.Label28.Top = 1.625!
        Me.Label28.Width = 1.333333!
        Me.Line12.Height = 0!
        Me.Line12.Left = 5.416667!
        Me.Line12.LineWeight = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 1.791667!
        Me.Line12.Width = 2.458333!
        Me.Line12.X1 = 5.416667!
        Me.Line12.X2 = 7.875!
        Me.Line12.Y1 = 1.791667!
        Me.Line12.Y2 = 1.791667!
        Me.Label44.Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 4.041667!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Dirección:"
        Me.Label44.Top = 1.833333!
        Me.Label44.Width = 1.333333!
        Me.Line14.Height = 0!
        Me.Line14.Left = 5.416667!
        Me.Line14.LineWeight = 0.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 2.0!
        Me.Line14.Width = 2.458333!
        Me.Line14.X1 = 5.416667!
        Me.Line14.X2 = 7.875!
        Me.Line14.Y1 = 2.0!
        Me.Line14.Y2 = 2.0!
        Me.TextBox1.DataField = "NOADate"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 5.458333!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "NOADate"
        Me.TextBox1.Top = 0.375!
        Me.TextBox1.Width = 2.375!
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "FamilyName"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 5.458333!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "FamilyName"
        Me.TextBox2.Top = 0.5833335!
        Me.TextBox2.Width = 2.375!
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "CaseNumber"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 5.458333!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "CaseNumber"
        Me.TextBox3.Top = 0.7916665!
        Me.TextBox3.Width = 2.375!
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "SpecialistName"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 5.458333!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "SpecialistName"
        Me.TextBox4.Top = 1.0!
        Me.TextBox4.Width = 2.375!
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "AgencyName"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 5.458333!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "AgencyName"
        Me.TextBox5.Top = 1.416667!
        Me.TextBox5.Width = 2.375!
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "AgencyPhone"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 5.458333!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.TextBox6.Top = 1.625!
        Me.TextBox6.Width = 2.375!
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "AgencyStreetAddress"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 5.458333!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "AgencyStreetAddress"
        Me.TextBox7.Top = 1.833333!
        Me.TextBox7.Width = 2.375!
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "AgencyCityStateZip"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 5.458333!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "AgencyCityStateZip"
        Me.TextBox8.Top = 2.041667!
        Me.TextBox8.Width = 2.375!
        Me.Line16.Height = 0!
        Me.Line16.Left = 5.416667!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 2.208333!
        Me.Line16.Width = 2.458333!
        Me.Line16.X1 = 5.416667!
        Me.Line16.X2 = 7.875!
        Me.Line16.Y1 = 2.208333!
        Me.Line16.Y2 = 2.208333!
        Me.Label47.Height = 0.2083333!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.666667!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label47.Tag = ""
        Me.Label47.Text = "CALWORKS STAGE 1 CHILD CARE"
        Me.Label47.Top = 0.08333349!
        Me.Label47.Width = 3.208333!
        Me.Label51.Height = 0.25!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.0!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label51.Tag = ""
        Me.Label51.Text = "NOTIFICACIÓN DE ACCIÓN"
        Me.Label51.Top = 0.0!
        Me.Label51.Width = 3.458333!
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "NOAText"
        Me.TextBox9.Height = 1.333333!
        Me.TextBox9.Left = 0.15625!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "=UCase([NOAText])"
        Me.TextBox9.Top = 0.7916665!
        Me.TextBox9.Width = 3.572917!
        Me.Label53.Height = 0.5!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.0!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "PARA SERVICIOS DE CUIDADO INFANTIL"
        Me.Label53.Top = 0.25!
        Me.Label53.Width = 2.5!
        '
        'GroupCounterFooter
        '
        Me.GroupCounterFooter.Height = 0.0!
        Me.GroupCounterFooter.Name = "GroupCounterFooter"
        '
        'FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST112
        '
        Me.MasterReport = False
        OleDbDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18).mdb"
        OleDbDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN_ST112]"
        Me.DataSource = OleDbDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.NOAHeader)
        Me.Sections.Add(Me.GroupCounterHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupCounterFooter)
        Me.Sections.Add(Me.NOAFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label315, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label316, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAText2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAText3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrustlineProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEndDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label298, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label319, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label320, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label330, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label336, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text322, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text323, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text329, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label331, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label332, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text333, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text334, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label338, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label340, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text341, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text342, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text346, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label263, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label323, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text366, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
