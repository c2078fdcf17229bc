Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_DefaultSpanish_ST112))
        'Label338
        Me.Label338.Width = 1.748!
        'Label339
        Me.Label339.Height = 0.2139233!
        Me.Label339.HyperLink = Nothing
        Me.Label339.Left = 5.800001!
        Me.Label339.Name = "Label339"
        Me.Label339.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label339.Tag = ""
        Me.Label339.Text = "Tasa:"
        Me.Label339.Top = 5.136001!
        Me.Label339.Width = 0.4904166!
        'Label340
        Me.Label340.Height = 0.188!
        Me.Label340.HyperLink = Nothing
        Me.Label340.Left = 5.800001!
        Me.Label340.Name = "Label340"
        Me.Label340.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: left; ddo-char-se" &
    "t: 0"
        Me.Label340.Tag = ""
        Me.Label340.Text = "Límite de reembolso:"
        Me.Label340.Top = 5.583!
        Me.Label340.Width = 1.615417!
        'Line341
        Me.Line341.Height = 0.0!
        Me.Line341.Left = 3.604!
        Me.Line341.LineWeight = 0.0!
        Me.Line341.Name = "Line341"
        Me.Line341.Tag = ""
        Me.Line341.Top = 4.233!
        Me.Line341.Width = 4.280001!
        Me.Line341.X1 = 3.604!
        Me.Line341.X2 = 7.884001!
        Me.Line341.Y1 = 4.233!
        Me.Line341.Y2 = 4.233!
        'Line342
        Me.Line342.Height = 0.0!
        Me.Line342.Left = 3.604!
        Me.Line342.LineWeight = 0.0!
        Me.Line342.Name = "Line342"
        Me.Line342.Tag = ""
        Me.Line342.Top = 5.136!
        Me.Line342.Width = 4.268001!
        Me.Line342.X1 = 3.604!
        Me.Line342.X2 = 7.872001!
        Me.Line342.Y1 = 5.136!
        Me.Line342.Y2 = 5.136!
        'Label345
        Me.Label345.Height = 0.1878334!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 3.665!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label345.Tag = ""
        Me.Label345.Text = "Horas del cuidado de niños:"
        Me.Label345.Top = 4.697!
        Me.Label345.Width = 1.995998!
        'Label346
        Me.Label346.Height = 0.2139233!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 5.784!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label346.Tag = ""
        Me.Label346.Text = "Horas del cuidado de niños:"
        Me.Label346.Top = 4.690001!
        Me.Label346.Width = 1.825!
        'Line347
        Me.Line347.Height = 0.0005803108!
        Me.Line347.Left = 3.604!
        Me.Line347.LineWeight = 0.0!
        Me.Line347.Name = "Line347"
        Me.Line347.Tag = ""
        Me.Line347.Top = 4.70742!
        Me.Line347.Width = 4.290584!
        Me.Line347.X1 = 3.604!
        Me.Line347.X2 = 7.894584!
        Me.Line347.Y1 = 4.708!
        Me.Line347.Y2 = 4.70742!
        'Line348
        Me.Line348.Height = 3.0!
        Me.Line348.Left = 5.75!
        Me.Line348.LineWeight = 0.0!
        Me.Line348.Name = "Line348"
        Me.Line348.Tag = ""
        Me.Line348.Top = 3.8!
        Me.Line348.Width = 0.0!
        Me.Line348.X1 = 5.75!
        Me.Line348.X2 = 5.75!
        Me.Line348.Y1 = 3.8!
        Me.Line348.Y2 = 6.8!
        'Label349
        Me.Label349.Height = 0.1670001!
        Me.Label349.HyperLink = Nothing
        Me.Label349.Left = 3.665!
        Me.Label349.Name = "Label349"
        Me.Label349.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label349.Tag = ""
        Me.Label349.Text = "Nombre del niño:"
        Me.Label349.Top = 6.010001!
        Me.Label349.Width = 1.104249!
        'Label350
        Me.Label350.Height = 0.1878334!
        Me.Label350.HyperLink = Nothing
        Me.Label350.Left = 3.665!
        Me.Label350.Name = "Label350"
        Me.Label350.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label350.Tag = ""
        Me.Label350.Text = "Nombre del proveedor:"
        Me.Label350.Top = 6.549!
        Me.Label350.Width = 1.677!
        'Label351
        Me.Label351.Height = 0.1878334!
        Me.Label351.HyperLink = Nothing
        Me.Label351.Left = 3.665!
        Me.Label351.Name = "Label351"
        Me.Label351.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label351.Tag = ""
        Me.Label351.Text = "Tasa:"
        Me.Label351.Top = 7.549!
        Me.Label351.Width = 0.6562495!
        'Label352
        Me.Label352.Height = 0.1878334!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 3.665!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: left; ddo-char-se" &
    "t: 0"
        Me.Label352.Tag = ""
        Me.Label352.Text = "Límite de reembolso:"
        Me.Label352.Top = 7.998002!
        Me.Label352.Width = 1.802!
        'Label353
        Me.Label353.Height = 0.19309!
        Me.Label353.HyperLink = Nothing
        Me.Label353.Left = 5.799!
        Me.Label353.Name = "Label353"
        Me.Label353.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label353.Tag = ""
        Me.Label353.Text = "Nombre del niño:"
        Me.Label353.Top = 6.024002!
        Me.Label353.Width = 1.612001!
        'Label354
        Me.Label354.Height = 0.2139233!
        Me.Label354.HyperLink = Nothing
        Me.Label354.Left = 5.822001!
        Me.Label354.Name = "Label354"
        Me.Label354.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label354.Tag = ""
        Me.Label354.Text = "Nombre del proveedor:"
        Me.Label354.Top = 6.544002!
        Me.Label354.Width = 1.532001!
        'Label355
        Me.Label355.Height = 0.2139233!
        Me.Label355.HyperLink = Nothing
        Me.Label355.Left = 5.808002!
        Me.Label355.Name = "Label355"
        Me.Label355.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label355.Tag = ""
        Me.Label355.Text = "Tasa:"
        Me.Label355.Top = 7.548002!
        Me.Label355.Width = 0.6151667!
        'Label356
        Me.Label356.Height = 0.1770885!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 5.789001!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: left; ddo-char-se" &
    "t: 0"
        Me.Label356.Tag = ""
        Me.Label356.Text = "Límite de reembolso:"
        Me.Label356.Top = 8.008001!
        Me.Label356.Width = 1.622167!
        'Line358
        Me.Line358.Height = 0.0001659393!
        Me.Line358.Left = 3.604!
        Me.Line358.LineWeight = 0.0!
        Me.Line358.Name = "Line358"
        Me.Line358.Tag = ""
        Me.Line358.Top = 7.551001!
        Me.Line358.Width = 4.26725!
        Me.Line358.X1 = 3.604!
        Me.Line358.X2 = 7.87125!
        Me.Line358.Y1 = 7.551001!
        Me.Line358.Y2 = 7.551167!
        'Label360
        Me.Label360.Height = 0.1878334!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 3.665!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label360.Tag = ""
        Me.Label360.Text = "Horas del cuidado de niños:"
        Me.Label360.Top = 7.033!
        Me.Label360.Width = 1.986001!
        'Label361
        Me.Label361.Height = 0.2139233!
        Me.Label361.HyperLink = Nothing
        Me.Label361.Left = 5.822001!
        Me.Label361.Name = "Label361"
        Me.Label361.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label361.Tag = ""
        Me.Label361.Text = "Horas del cuidado de niños:"
        Me.Label361.Top = 7.032001!
        Me.Label361.Width = 1.912001!
        'Line363
        Me.Line363.Height = 1.941!
        Me.Line363.Left = 5.75!
        Me.Line363.LineWeight = 0.0!
        Me.Line363.Name = "Line363"
        Me.Line363.Tag = ""
        Me.Line363.Top = 6.557!
        Me.Line363.Width = 0.0!
        Me.Line363.X1 = 5.75!
        Me.Line363.X2 = 5.75!
        Me.Line363.Y1 = 6.557!
        Me.Line363.Y2 = 8.498!
        'ChildName1
        Me.ChildName1.DataField = "ChildName1"
        Me.ChildName1.Height = 0.1989999!
        Me.ChildName1.Left = 3.665!
        Me.ChildName1.Name = "ChildName1"
        Me.ChildName1.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.ChildName1.Tag = ""
        Me.ChildName1.Text = "ChildName1"
        Me.ChildName1.Top = 4.014!
        Me.ChildName1.Width = 1.917!
        'ChildName2
        Me.ChildName2.DataField = "ChildName2"
        Me.ChildName2.Height = 0.1789999!
        Me.ChildName2.Left = 5.811!
        Me.ChildName2.Name = "ChildName2"
        Me.ChildName2.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.ChildName2.Tag = ""
        Me.ChildName2.Text = "ChildName2"
        Me.ChildName2.Top = 4.034!
        Me.ChildName2.Width = 1.84!
        'ChildName3
        Me.ChildName3.DataField = "ChildName3"
        Me.ChildName3.Height = 0.2200003!
        Me.ChildName3.Left = 3.665001!
        Me.ChildName3.Name = "ChildName3"
        Me.ChildName3.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.ChildName3.Tag = ""
        Me.ChildName3.Text = "ChildName3"
        Me.ChildName3.Top = 6.213001!
        Me.ChildName3.Width = 1.975!
        'ChildName4
        Me.ChildName4.DataField = "ChildName4"
        Me.ChildName4.Height = 0.2150002!
        Me.ChildName4.Left = 5.789001!
        Me.ChildName4.Name = "ChildName4"
        Me.ChildName4.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.ChildName4.Tag = ""
        Me.ChildName4.Text = "ChildName4"
        Me.ChildName4.Top = 6.217001!
        Me.ChildName4.Width = 1.978!
        'ProviderName3
        Me.ProviderName3.DataField = "ProviderName3"
        Me.ProviderName3.Height = 0.1840839!
        Me.ProviderName3.Left = 3.665!
        Me.ProviderName3.Name = "ProviderName3"
        Me.ProviderName3.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.ProviderName3.Tag = ""
        Me.ProviderName3.Text = "ProviderName3"
        Me.ProviderName3.Top = 6.828!
        Me.ProviderName3.Width = 2.002!
        'ProviderName4
        Me.ProviderName4.DataField = "ProviderName4"
        Me.ProviderName4.Height = 0.1960001!
        Me.ProviderName4.Left = 5.833!
        Me.ProviderName4.Name = "ProviderName4"
        Me.ProviderName4.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.ProviderName4.Tag = ""
        Me.ProviderName4.Text = "ProviderName4"
        Me.ProviderName4.Top = 6.836!
        Me.ProviderName4.Width = 1.975!
        'Line44
        Me.Line44.Height = 0.0!
        Me.Line44.Left = 0.0!
        Me.Line44.LineWeight = 0.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 9.588999!
        Me.Line44.Width = 7.916667!
        Me.Line44.X1 = 0.0!
        Me.Line44.X2 = 7.916667!
        Me.Line44.Y1 = 9.588999!
        Me.Line44.Y2 = 9.588999!
        'Line45
        Me.Line45.Height = 0.0!
        Me.Line45.Left = 0.0!
        Me.Line45.LineWeight = 0.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 9.569!
        Me.Line45.Width = 7.917!
        Me.Line45.X1 = 0.0!
        Me.Line45.X2 = 7.917!
        Me.Line45.Y1 = 9.569!
        Me.Line45.Y2 = 9.569!
        'CheckBox1
        Me.CheckBox1.DataField = "Approved"
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 0.0003333241!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 3.866801!
        Me.CheckBox1.Width = 0.125!
        'CheckBox5
        Me.CheckBox5.DataField = "TrustlineApprovedProvider"
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 0.0001666844!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.Top = 7.359701!
        Me.CheckBox5.Width = 0.125!
        'TextBox6
        Me.TextBox6.DataField = "ChildCareHours1"
        Me.TextBox6.Height = 0.1989999!
        Me.TextBox6.Left = 3.665!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "ChildCareHours1"
        Me.TextBox6.Top = 4.904!
        Me.TextBox6.Width = 2.071999!
        'TextBox7
        Me.TextBox7.DataField = "Rate1"
        Me.TextBox7.Height = 0.2329998!
        Me.TextBox7.Left = 3.665!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "Rate1"
        Me.TextBox7.Top = 5.349999!
        Me.TextBox7.Width = 2.06!
        'TextBox8
        Me.TextBox8.DataField = "ChildCareHours2"
        Me.TextBox8.Height = 0.1989999!
        Me.TextBox8.Left = 5.784!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "ChildCareHours2"
        Me.TextBox8.Top = 4.904!
        Me.TextBox8.Width = 2.039!
        'TextBox9
        Me.TextBox9.DataField = "Rate2"
        Me.TextBox9.Height = 0.2329998!
        Me.TextBox9.Left = 5.800001!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "Rate2"
        Me.TextBox9.Top = 5.35!
        Me.TextBox9.Width = 2.038!
        'TextBox10
        Me.TextBox10.DataField = "ChildCareHours3"
        Me.TextBox10.Height = 0.1660004!
        Me.TextBox10.Left = 3.665!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "ChildCareHours3"
        Me.TextBox10.Top = 7.310001!
        Me.TextBox10.Width = 2.026!
        'TextBox11
        Me.TextBox11.DataField = "Rate3"
        Me.TextBox11.Height = 0.1880002!
        Me.TextBox11.Left = 3.665!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "Rate3"
        Me.TextBox11.Top = 7.809!
        Me.TextBox11.Width = 2.022!
        'TextBox12
        Me.TextBox12.DataField = "ChildCareHours4"
        Me.TextBox12.Height = 0.1660004!
        Me.TextBox12.Left = 5.833!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "ChildCareHours4"
        Me.TextBox12.Top = 7.309002!
        Me.TextBox12.Width = 2.027001!
        'TextBox13
        Me.TextBox13.DataField = "Rate4"
        Me.TextBox13.Height = 0.1880002!
        Me.TextBox13.Left = 5.822001!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "Rate4"
        Me.TextBox13.Top = 7.809002!
        Me.TextBox13.Width = 1.986!
        'Label318
        Me.Label318.Height = 0.1875!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 0.033!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.Label318.Tag = ""
        Me.Label318.Text = "REEMBOLSO DE CUIDADO INFANTIL"
        Me.Label318.Top = 7.131001!
        Me.Label318.Width = 3.0!
        'Line1
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 3.604!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 5.998001!
        Me.Line1.Width = 4.280583!
        Me.Line1.X1 = 3.604!
        Me.Line1.X2 = 7.884583!
        Me.Line1.Y1 = 5.998001!
        Me.Line1.Y2 = 5.998001!
        'Line357
        Me.Line357.Height = 0.0!
        Me.Line357.Left = 3.604!
        Me.Line357.LineWeight = 0.0!
        Me.Line357.Name = "Line357"
        Me.Line357.Tag = ""
        Me.Line357.Top = 6.538!
        Me.Line357.Width = 4.261001!
        Me.Line357.X1 = 3.604!
        Me.Line357.X2 = 7.865001!
        Me.Line357.Y1 = 6.538!
        Me.Line357.Y2 = 6.538!
        'Line359
        Me.Line359.Height = 0.001001358!
        Me.Line359.Left = 3.604!
        Me.Line359.LineWeight = 0.0!
        Me.Line359.Name = "Line359"
        Me.Line359.Tag = ""
        Me.Line359.Top = 8.005!
        Me.Line359.Width = 4.266833!
        Me.Line359.X1 = 3.604!
        Me.Line359.X2 = 7.870833!
        Me.Line359.Y1 = 8.005!
        Me.Line359.Y2 = 8.006001!
        'Line362
        Me.Line362.Height = 0.0!
        Me.Line362.Left = 3.604!
        Me.Line362.LineWeight = 0.0!
        Me.Line362.Name = "Line362"
        Me.Line362.Tag = ""
        Me.Line362.Top = 7.033!
        Me.Line362.Width = 4.280001!
        Me.Line362.X1 = 3.604!
        Me.Line362.X2 = 7.884001!
        Me.Line362.Y1 = 7.033!
        Me.Line362.Y2 = 7.033!
        'Line343
        Me.Line343.Height = 0.0!
        Me.Line343.Left = 3.604!
        Me.Line343.LineWeight = 0.0!
        Me.Line343.Name = "Line343"
        Me.Line343.Tag = ""
        Me.Line343.Top = 5.583!
        Me.Line343.Width = 4.290584!
        Me.Line343.X1 = 3.604!
        Me.Line343.X2 = 7.894584!
        Me.Line343.Y1 = 5.583!
        Me.Line343.Y2 = 5.583!
        'Label26
        Me.Label26.Height = 0.4149996!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.146!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 1"
        Me.Label26.Tag = ""
        Me.Label26.Text = "o hasta que se transfiera a la Etapa Dos o hasta que deje de ser elegible."
        Me.Label26.Top = 4.986!
        Me.Label26.Width = 3.116333!
        'lbl30Days
        Me.lbl30Days.Height = 1.677!
        Me.lbl30Days.HyperLink = Nothing
        Me.lbl30Days.Left = 0.167!
        Me.lbl30Days.Name = "lbl30Days"
        Me.lbl30Days.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.lbl30Days.Tag = ""
        Me.lbl30Days.Text = resources.GetString("lbl30Days.Text")
        Me.lbl30Days.Top = 5.466!
        Me.lbl30Days.Width = 3.074!
        'CheckBox2
        Me.CheckBox2.DataField = "LessThan30Days"
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 0.026!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 5.466!
        Me.CheckBox2.Width = 0.125!
        'TextBox4
        Me.TextBox4.Height = 0.206!
        Me.TextBox4.Left = 0.198!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 10.2pt; font-weight: bold; text-align: center; white-spa" &
    "ce: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "(Nombre del [de los] niño[s])"
        Me.TextBox4.Top = 4.737!
        Me.TextBox4.Width = 3.017!
        'Line4
        Me.Line4.Height = 0.000333786!
        Me.Line4.Left = 0.162!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 4.737!
        Me.Line4.Width = 3.017!
        Me.Line4.X1 = 0.162!
        Me.Line4.X2 = 3.179!
        Me.Line4.Y1 = 4.737!
        Me.Line4.Y2 = 4.737334!
        'txtPrimaryParentCityStateZip
        Me.txtPrimaryParentCityStateZip.DataField = "CityStateZip"
        Me.txtPrimaryParentCityStateZip.Height = 0.2083333!
        Me.txtPrimaryParentCityStateZip.HyperLink = "CityStateZip"
        Me.txtPrimaryParentCityStateZip.Left = 0.2933335!
        Me.txtPrimaryParentCityStateZip.Name = "txtPrimaryParentCityStateZip"
        Me.txtPrimaryParentCityStateZip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentCityStateZip.Tag = ""
        Me.txtPrimaryParentCityStateZip.Text = "=([CityState]) & "" "" & ([ZipCode])"
        Me.txtPrimaryParentCityStateZip.Top = 2.583666!
        Me.txtPrimaryParentCityStateZip.Width = 3.625!
        'Label0
        Me.Label0.Height = 0.2909999!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.006999377!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label0.Tag = ""
        Me.Label0.Text = "AVISO DE ACCIÓN"
        Me.Label0.Top = 0.292!
        Me.Label0.Width = 3.43!
        'Label2
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.603999!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Fecha del aviso           :"
        Me.Label2.Top = 0.5420002!
        Me.Label2.Width = 1.356001!
        'Line3
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 5.001666!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.6979167!
        Me.Line3.Width = 2.75!
        Me.Line3.X1 = 5.001666!
        Me.Line3.X2 = 7.751666!
        Me.Line3.Y1 = 0.6979167!
        Me.Line3.Y2 = 0.6979167!
        'Line5
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 5.001666!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.8645833!
        Me.Line5.Width = 2.75!
        Me.Line5.X1 = 5.001666!
        Me.Line5.X2 = 7.751666!
        Me.Line5.Y1 = 0.8645833!
        Me.Line5.Y2 = 0.8645833!
        'Label6
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.604!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Número del caso         :"
        Me.Label6.Top = 0.875!
        Me.Label6.Width = 1.337001!
        'Line7
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 5.001666!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 1.03125!
        Me.Line7.Width = 2.75!
        Me.Line7.X1 = 5.001666!
        Me.Line7.X2 = 7.751666!
        Me.Line7.Y1 = 1.03125!
        Me.Line7.Y2 = 1.03125!
        'Line9
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 5.001666!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.208333!
        Me.Line9.Width = 2.75!
        Me.Line9.X1 = 5.001666!
        Me.Line9.X2 = 7.751666!
        Me.Line9.Y1 = 1.208333!
        Me.Line9.Y2 = 1.208333!
        'Label14
        Me.Label14.Height = 0.1670001!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.604!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Teléfono                      :"
        Me.Label14.Top = 1.375!
        Me.Label14.Width = 1.337001!
        'Label16
        Me.Label16.Height = 0.2290001!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.604!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Dirección                     :"
        Me.Label16.Top = 1.521!
        Me.Label16.Width = 1.337001!
        'Label25
        Me.Label25.Height = 0.2503332!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.08500007!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label25.Tag = ""
        Me.Label25.Text = "(ADDRESSEE)"
        Me.Label25.Top = 1.75!
        Me.Label25.Width = 1.166667!
        'Line26
        Me.Line26.Height = 0.291666!
        Me.Line26.Left = 0.2516667!
        Me.Line26.LineWeight = 0.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 2.042!
        Me.Line26.Width = 0.0!
        Me.Line26.X1 = 0.2516667!
        Me.Line26.X2 = 0.2516667!
        Me.Line26.Y1 = 2.042!
        Me.Line26.Y2 = 2.333666!
        'Line27
        Me.Line27.Height = 0.0!
        Me.Line27.Left = 0.2516667!
        Me.Line27.LineWeight = 0.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Tag = ""
        Me.Line27.Top = 2.042!
        Me.Line27.Width = 0.2916664!
        Me.Line27.X1 = 0.2516667!
        Me.Line27.X2 = 0.5433331!
        Me.Line27.Y1 = 2.042!
        Me.Line27.Y2 = 2.042!
        'Line28
        Me.Line28.Height = 0.291666!
        Me.Line28.Left = 0.2516667!
        Me.Line28.LineWeight = 0.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Tag = ""
        Me.Line28.Top = 2.542!
        Me.Line28.Width = 0.0!
        Me.Line28.X1 = 0.2516667!
        Me.Line28.X2 = 0.2516667!
        Me.Line28.Y1 = 2.542!
        Me.Line28.Y2 = 2.833666!
        'Line29
        Me.Line29.Height = 0.0!
        Me.Line29.Left = 0.2516667!
        Me.Line29.LineWeight = 0.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 2.82325!
        Me.Line29.Width = 0.2916664!
        Me.Line29.X1 = 0.2516667!
        Me.Line29.X2 = 0.5433331!
        Me.Line29.Y1 = 2.82325!
        Me.Line29.Y2 = 2.82325!
        'Line30
        Me.Line30.Height = 0.291666!
        Me.Line30.Left = 3.96!
        Me.Line30.LineWeight = 0.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 2.532!
        Me.Line30.Width = 0.0!
        Me.Line30.X1 = 3.96!
        Me.Line30.X2 = 3.96!
        Me.Line30.Y1 = 2.532!
        Me.Line30.Y2 = 2.823666!
        'Line31
        Me.Line31.Height = 0.0!
        Me.Line31.Left = 3.668334!
        Me.Line31.LineWeight = 0.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Tag = ""
        Me.Line31.Top = 2.82325!
        Me.Line31.Width = 0.291666!
        Me.Line31.X1 = 3.668334!
        Me.Line31.X2 = 3.96!
        Me.Line31.Y1 = 2.82325!
        Me.Line31.Y2 = 2.82325!
        'Line32
        Me.Line32.Height = 0.291666!
        Me.Line32.Left = 3.96!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 2.042!
        Me.Line32.Width = 0.0!
        Me.Line32.X1 = 3.96!
        Me.Line32.X2 = 3.96!
        Me.Line32.Y1 = 2.042!
        Me.Line32.Y2 = 2.333666!
        'Line33
        Me.Line33.Height = 0.0!
        Me.Line33.Left = 3.668334!
        Me.Line33.LineWeight = 0.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 2.042!
        Me.Line33.Width = 0.291666!
        Me.Line33.X1 = 3.668334!
        Me.Line33.X2 = 3.96!
        Me.Line33.Y1 = 2.042!
        Me.Line33.Y2 = 2.042!
        'Text295
        Me.Text295.DataField = "NOADate"
        Me.Text295.Height = 0.1673335!
        Me.Text295.Left = 5.043333!
        Me.Text295.Name = "Text295"
        Me.Text295.OutputFormat = resources.GetString("Text295.OutputFormat")
        Me.Text295.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Text295.Tag = ""
        Me.Text295.Text = "NOADate"
        Me.Text295.Top = 0.5416666!
        Me.Text295.Width = 2.583333!
        'txtPrimaryParentName
        Me.txtPrimaryParentName.DataField = "FamilyName"
        Me.txtPrimaryParentName.Height = 0.1666668!
        Me.txtPrimaryParentName.Left = 5.043333!
        Me.txtPrimaryParentName.Name = "txtPrimaryParentName"
        Me.txtPrimaryParentName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentName.Tag = ""
        Me.txtPrimaryParentName.Text = "FamilyName"
        Me.txtPrimaryParentName.Top = 0.7083333!
        Me.txtPrimaryParentName.Width = 2.583333!
        'txtFamilyID
        Me.txtFamilyID.DataField = "CaseNumber"
        Me.txtFamilyID.Height = 0.1347222!
        Me.txtFamilyID.Left = 5.043333!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "CaseNumber"
        Me.txtFamilyID.Top = 0.875!
        Me.txtFamilyID.Width = 2.583333!
        'txtSpecialist
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.1767497!
        Me.txtSpecialist.Left = 5.043333!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "SpecialistName"
        Me.txtSpecialist.Top = 1.042!
        Me.txtSpecialist.Width = 2.583333!
        'txtAgencyPhone
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1669999!
        Me.txtAgencyPhone.Left = 5.043!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"") & "" "" & [AgencyExtension]"
        Me.txtAgencyPhone.Top = 1.375!
        Me.txtAgencyPhone.Width = 2.583333!
        'txtAgencyAddress
        Me.txtAgencyAddress.DataField = "AgencyStreetAddress"
        Me.txtAgencyAddress.Height = 0.171333!
        Me.txtAgencyAddress.Left = 5.043333!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyStreetAddress"
        Me.txtAgencyAddress.Top = 1.541667!
        Me.txtAgencyAddress.Width = 2.583333!
        'txtAgencyCityStateZip
        Me.txtAgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Height = 0.2009999!
        Me.txtAgencyCityStateZip.Left = 5.043001!
        Me.txtAgencyCityStateZip.Name = "txtAgencyCityStateZip"
        Me.txtAgencyCityStateZip.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtAgencyCityStateZip.Tag = ""
        Me.txtAgencyCityStateZip.Text = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Top = 1.75!
        Me.txtAgencyCityStateZip.Width = 2.583333!
        'Text236
        Me.Text236.DataField = "FamilyName"
        Me.Text236.Height = 0.2083333!
        Me.Text236.Left = 0.2933335!
        Me.Text236.Name = "Text236"
        Me.Text236.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text236.Tag = ""
        Me.Text236.Text = "FamilyName"
        Me.Text236.Top = 2.083666!
        Me.Text236.Width = 3.625!
        'txtPrimaryParentAddress
        Me.txtPrimaryParentAddress.DataField = "StreetAddress"
        Me.txtPrimaryParentAddress.Height = 0.2083333!
        Me.txtPrimaryParentAddress.Left = 0.2933335!
        Me.txtPrimaryParentAddress.Name = "txtPrimaryParentAddress"
        Me.txtPrimaryParentAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; w" &
    "hite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentAddress.Tag = ""
        Me.txtPrimaryParentAddress.Text = "StreetAddress"

    End Sub

End Class
