Option Strict On
Option Explicit On

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval))
        Me.Label287.Top = 1.510417!
        Me.Label287.Width = 1.333333!
        '
        'Label288
        '
        Me.Label288.Height = 0.21875!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 3.364583!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label288.Tag = ""
        Me.Label288.Text = "Ciudad/estado"
        Me.Label288.Top = 1.8125!
        Me.Label288.Width = 0.7708333!
        '
        'Label289
        '
        Me.Label289.Height = 0.21875!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 6.229167!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Código postal"
        Me.Label289.Top = 1.8125!
        Me.Label289.Width = 0.7291667!
        '
        'Label297
        '
        Me.Label297.Height = 0.3541667!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 0.2395833!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label297.Tag = ""
        Me.Label297.Text = "       Marque la casilla si tiene un representante autorizado (otra       " & vbCrLf & "       persona que asistirá a la audiencia en su nombre)."
        Me.Label297.Top = 2.871!
        Me.Label297.Width = 3.427083!
        '
        'Box298
        '
        Me.Box298.BackColor = System.Drawing.Color.White
        Me.Box298.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Height = 0.2027778!
        Me.Box298.Left = 0.2604167!
        Me.Box298.Name = "Box298"
        Me.Box298.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New Single?(9.999999!), Nothing, Nothing, Nothing, Nothing)
        Me.Box298.Tag = ""
        Me.Box298.Top = 2.923084!
        Me.Box298.Width = 0.1402778!
        '
        'Label300
        '
        Me.Label300.Height = 0.2604167!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "PASO 2:"
        Me.Label300.Top = 3.506417!
        Me.Label300.Width = 0.59375!
        '
        'Label301
        '
        Me.Label301.Height = 0.25!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.5833333!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label301.Tag = ""
        Me.Label301.Text = "Haga una copia de esta página y envíela por fax o correo, o entréguela a la agencia usando la siguiente información:"
        Me.Label301.Top = 3.506417!
        Me.Label301.Width = 7.177083!
        '
        'Label305
        '
        Me.Label305.Height = 0.2708333!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.25!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label305.Tag = ""
        Me.Label305.Text = "Agency Name"
        Me.Label305.Top = 4.0585!
        Me.Label305.Width = 2.0!
        '
        'Label306
        '
        Me.Label306.Height = 0.2708333!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.25!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label306.Tag = ""
        Me.Label306.Text = "Mailing Address"
        Me.Label306.Top = 4.412667!
        Me.Label306.Width = 2.0!
        '
        'Label307
        '
        Me.Label307.Height = 0.1770833!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 4.447917!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label307.Tag = ""
        Me.Label307.Text = "City/State                                                            Zip Code"
        Me.Label307.Top = 4.412667!
        Me.Label307.Width = 3.458333!
        '
        'Label308
        '
        Me.Label308.Height = 0.2083333!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.25!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label308.Tag = ""
        Me.Label308.Text = "Agency Contact (name)"
        Me.Label308.Top = 4.77725!
        Me.Label308.Width = 2.0!
        '
        'Label309
        '
        Me.Label309.Height = 0.2083333!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.25!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label309.Tag = ""
        Me.Label309.Text = "Contact Telephone #"
        Me.Label309.Top = 5.131417!
        Me.Label309.Width = 2.03125!
        '
        'Text315
        '
        Me.Text315.DataField = "HearingAgencyName"
        Me.Text315.Height = 0.1979167!
        Me.Text315.Left = 0.25!
        Me.Text315.Name = "Text315"
        Me.Text315.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text315.Tag = ""
        Me.Text315.Text = "HearingAgencyName"
        Me.Text315.Top = 3.881417!
        Me.Text315.Width = 7.625!
        '
        'Text317
        '
        Me.Text317.DataField = "HearingAgencyStreetAddress"
        Me.Text317.Height = 0.1770833!
        Me.Text317.Left = 0.25!
        Me.Text317.Name = "Text317"
        Me.Text317.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text317.Tag = ""
        Me.Text317.Text = "HearingAgencyStreetAddress"
        Me.Text317.Top = 4.246!
        Me.Text317.Width = 4.083333!
        '
        'AppealsContactPhone
        '
        Me.AppealsContactPhone.DataField = "AppealsContactPhone"
        Me.AppealsContactPhone.Height = 0.1666667!
        Me.AppealsContactPhone.Left = 0.25!
        Me.AppealsContactPhone.Name = "AppealsContactPhone"
        Me.AppealsContactPhone.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.AppealsContactPhone.Tag = ""
        Me.AppealsContactPhone.Text = Nothing
        Me.AppealsContactPhone.Top = 4.96475!
        Me.AppealsContactPhone.Width = 1.541667!
        '
        'Label321
        '
        Me.Label321.Height = 0.1979167!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 0!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label321.Tag = ""
        Me.Label321.Text = "PASO 3:"
        Me.Label321.Top = 5.725167!
        Me.Label321.Width = 0.59375!
        '
        'Label322
        '
        Me.Label322.Height = 0.34375!
        Me.Label322.HyperLink = Nothing
        Me.Label322.Left = 0.125!
        Me.Label322.Name = "Label322"
        Me.Label322.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label322.Tag = ""
        Me.Label322.Text = resources.GetString("Label322.Text")
        Me.Label322.Top = 5.746!
        Me.Label322.Width = 7.791667!
        '
        'Label323
        '
        Me.Label323.Height = 0.1979167!
        Me.Label323.HyperLink = Nothing
        Me.Label323.Left = 0!
        Me.Label323.Name = "Label323"
        Me.Label323.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label323.Tag = ""
        Me.Label323.Text = "PASO 4:"
        Me.Label323.Top = 6.495584!
        Me.Label323.Width = 0.59375!
        '
        'Label324
        '
        Me.Label324.Height = 0.21875!
        Me.Label324.HyperLink = Nothing
        Me.Label324.Left = 0.59375!
        Me.Label324.Name = "Label324"
        Me.Label324.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label324.Tag = ""
        Me.Label324.Text = "Llegue a la audiencia programada al menos 10 minutos antes. Usted tendrá la oportunidad de explicar las razones por las que "
        Me.Label324.Top = 6.506001!
        Me.Label324.Width = 7.375!
        '
        'Label325
        '
        Me.Label325.Height = 0.1979167!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 0!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label325.Tag = ""
        Me.Label325.Text = "PASO 5:"
        Me.Label325.Top = 7.214!
        Me.Label325.Width = 0.59375!
        '
        'Label326
        '
        Me.Label326.Height = 0.25!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 0.5833333!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label326.Tag = ""
        Me.Label326.Text = "En un plazo de 10 días calendario luego de su audiencia de apelación local, se le expedirá una carta de decisión de la audencia "
        Me.Label326.Top = 7.214!
        Me.Label326.Width = 7.375!
        '
        'Label327
        '
        Me.Label327.Height = 0.1979167!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 0!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label327.Tag = ""
        Me.Label327.Text = "PASO 6:"
        Me.Label327.Top = 7.677001!
        Me.Label327.Width = 0.59375!
        '
        'Label328
        '
        Me.Label328.Height = 0.8229167!
        Me.Label328.HyperLink = Nothing
        Me.Label328.Left = 0.125!
        Me.Label328.Name = "Label328"
        Me.Label328.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label328.Tag = ""
        Me.Label328.Text = resources.GetString("Label328.Text")
        Me.Label328.Top = 7.677001!
        Me.Label328.Width = 7.833333!
        '
        'Text332
        '
        Me.Text332.DataField = "AppealsContactExtension"
        Me.Text332.Height = 0.1666667!
        Me.Text332.Left = 2.0!
        Me.Text332.Name = "Text332"
        Me.Text332.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text332.Tag = ""
        Me.Text332.Text = "AppealsContactExtension"
        Me.Text332.Top = 4.96475!
        Me.Text332.Width = 0.8333333!
        '
        'Label334
        '
        Me.Label334.Height = 0.1666667!
        Me.Label334.HyperLink = Nothing
        Me.Label334.Left = 1.791667!
        Me.Label334.Name = "Label334"
        Me.Label334.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label334.Tag = ""
        Me.Label334.Text = "ex."
        Me.Label334.Top = 4.96475!
        Me.Label334.Width = 0.2083333!
        '
        'Label365
        '
        Me.Label365.Height = 0.3541667!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 0.1875!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label365.Tag = ""
        Me.Label365.Text = "Opcional- Explique las razones por las que cree que la resolución señalada en el reverso de este Aviso de Resolución es incorrecta (adjunte más hojas si fuera necesario):"
        Me.Label365.Top = 2.125!
        Me.Label365.Width = 7.708333!
        '
        'Line310
        '
        Me.Line310.Height = 0!
        Me.Line310.Left = 0.125!
        Me.Line310.LineWeight = 0!
        Me.Line310.Name = "Line310"
        Me.Line310.Tag = ""
        Me.Line310.Top = 4.0585!
        Me.Line310.Width = 7.708333!
        Me.Line310.X1 = 0.125!
        Me.Line310.X2 = 7.833333!
        Me.Line310.Y1 = 4.0585!
        Me.Line310.Y2 = 4.0585!
        '
        'Line311
        '
        Me.Line311.Height = 0!
        Me.Line311.Left = 0.125!
        Me.Line311.LineWeight = 0!
        Me.Line311.Name = "Line311"
        Me.Line311.Tag = ""
        Me.Line311.Top = 4.77725!
        Me.Line311.Width = 7.75!
        Me.Line311.X1 = 0.125!
        Me.Line311.X2 = 7.875!
        Me.Line311.Y1 = 4.77725!
        Me.Line311.Y2 = 4.77725!
        '
        'Line312
        '
        Me.Line312.Height = 0!
        Me.Line312.Left = 0.125!
        Me.Line312.LineWeight = 0!
        Me.Line312.Name = "Line312"
        Me.Line312.Tag = ""
        Me.Line312.Top = 5.131417!
        Me.Line312.Width = 7.75!
        Me.Line312.X1 = 0.125!
        Me.Line312.X2 = 7.875!
        Me.Line312.Y1 = 5.131417!
        Me.Line312.Y2 = 5.131417!
        '
        'Label383
        '
        Me.Label383.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Height = 0.3!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 0.1666667!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label383.Tag = ""
        Me.Label383.Text = "  "
        Me.Label383.Top = 1.53125!
        Me.Label383.Width = 5.979167!
        '
        'Label384
        '
        Me.Label384.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Height = 0.2895833!
        Me.Label384.HyperLink = Nothing
        Me.Label384.Left = 0.1666667!
        Me.Label384.Name = "Label384"
        Me.Label384.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label384.Tag = ""
        Me.Label384.Text = "  "
        Me.Label384.Top = 1.833333!
        Me.Label384.Width = 3.104167!
        '
        'Label385
        '
        Me.Label385.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Height = 0.2895833!
        Me.Label385.HyperLink = Nothing
        Me.Label385.Left = 3.270833!
        Me.Label385.Name = "Label385"
        Me.Label385.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label385.Tag = ""
        Me.Label385.Text = "  "
        Me.Label385.Top = 1.833333!
        Me.Label385.Width = 2.875!
        '
        'Label386
        '
        Me.Label386.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Height = 0.2895833!
        Me.Label386.HyperLink = Nothing
        Me.Label386.Left = 6.145833!
        Me.Label386.Name = "Label386"
        Me.Label386.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label386.Tag = ""
        Me.Label386.Text = "  "
        Me.Label386.Top = 1.833333!
        Me.Label386.Width = 1.854167!
        '
        'Label387
        '
        Me.Label387.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Height = 0.3!
        Me.Label387.HyperLink = Nothing
        Me.Label387.Left = 6.145833!
        Me.Label387.Name = "Label387"
        Me.Label387.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label387.Tag = ""
        Me.Label387.Text = "  "
        Me.Label387.Top = 1.53125!
        Me.Label387.Width = 1.854167!
        '
        'Label388
        '
        Me.Label388.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Height = 0.7459999!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 0.1666667!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label388.Tag = ""
        Me.Label388.Text = "  "
        Me.Label388.Top = 2.125!
        Me.Label388.Width = 7.833333!
        '
        'Label390
        '
        Me.Label390.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Height = 0.3097222!
        Me.Label390.HyperLink = Nothing
        Me.Label390.Left = 3.9375!
        Me.Label390.Name = "Label390"
        Me.Label390.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label390.Tag = ""
        Me.Label390.Text = "  "
        Me.Label390.Top = 2.881417!
        Me.Label390.Width = 4.0625!
        '
        'txtAgencyContact
        '
        Me.txtAgencyContact.DataField = "AppealsContact"
        Me.txtAgencyContact.Height = 0.1666667!
        Me.txtAgencyContact.Left = 0.25!
        Me.txtAgencyContact.Name = "txtAgencyContact"
        Me.txtAgencyContact.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtAgencyContact.Tag = ""
        Me.txtAgencyContact.Text = "AppealsContact"
        Me.txtAgencyContact.Top = 4.58975!
        Me.txtAgencyContact.Width = 4.083333!
        '
        'Label434
        '
        Me.Label434.Height = 0.1666667!
        Me.Label434.HyperLink = Nothing
        Me.Label434.Left = 6.604!
        Me.Label434.Name = "Label434"
        Me.Label434.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label434.Tag = ""
        Me.Label434.Text = "Family ID:"
        Me.Label434.Top = 9.898001!
        Me.Label434.Width = 0.59375!
        '
        'Text435
        '
        Me.Text435.DataField = "FamilyID"
        Me.Text435.Height = 0.1666667!
        Me.Text435.Left = 7.208167!
        Me.Text435.Name = "Text435"
        Me.Text435.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Text435.Tag = ""
        Me.Text435.Text = "FamilyID"
        Me.Text435.Top = 9.898001!
        Me.Text435.Width = 0.7083333!
        '
        'Label454
        '
        Me.Label454.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label454.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label454.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label454.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label454.Height = 0.26875!
        Me.Label454.HyperLink = Nothing
        Me.Label454.Left = 3.9375!
        Me.Label454.Name = "Label454"
        Me.Label454.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label454.Tag = ""
        Me.Label454.Text = "  "
        Me.Label454.Top = 3.193917!
        Me.Label454.Width = 4.0625!
        '
        'Label455
        '
        Me.Label455.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label455.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label455.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label455.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label455.Height = 0.26875!
        Me.Label455.HyperLink = Nothing
        Me.Label455.Left = 0.1666667!
        Me.Label455.Name = "Label455"
        Me.Label455.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label455.Tag = ""
        Me.Label455.Text = "  "
        Me.Label455.Top = 3.193917!
        Me.Label455.Width = 3.770139!
        '
        'Label456
        '
        Me.Label456.Height = 0.25!
        Me.Label456.HyperLink = Nothing
        Me.Label456.Left = 0.25!
        Me.Label456.Name = "Label456"
        Me.Label456.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label456.Tag = ""
        Me.Label456.Text = "Nombre del representante autorizado:"
        Me.Label456.Top = 3.173084!
        Me.Label456.Width = 3.5625!
        '
        'Label457
        '
        Me.Label457.Height = 0.21875!
        Me.Label457.HyperLink = Nothing
        Me.Label457.Left = 3.989583!
        Me.Label457.Name = "Label457"
        Me.Label457.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label457.Tag = ""
        Me.Label457.Text = "Firma del padre/madre                                                                   Fecha"
        Me.Label457.Top = 3.1835!
        Me.Label457.Width = 3.890418!
        '
        'Label458
        '
        Me.Label458.Height = 0.28125!
        Me.Label458.HyperLink = Nothing
        Me.Label458.Left = 3.958333!
        Me.Label458.Name = "Label458"
        Me.Label458.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label458.Tag = ""
        Me.Label458.Text = "        Marque la casilla si necesita un intérprete en la audiencia. Idioma que " & vbCrLf & "        necesita: "
        Me.Label458.Top = 2.891834!
        Me.Label458.Width = 3.791667!
        '
        'Box459
        '
        Me.Box459.BackColor = System.Drawing.Color.White
        Me.Box459.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box459.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box459.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box459.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box459.Height = 0.2027778!
        Me.Box459.Left = 4.0!
        Me.Box459.Name = "Box459"
        Me.Box459.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New Single?(9.999999!), Nothing, Nothing, Nothing, Nothing)
        Me.Box459.Tag = ""
        Me.Box459.Top = 2.9335!
        Me.Box459.Width = 0.1402778!
        '
        'Label460
        '
        Me.Label460.Height = 0.3541667!
        Me.Label460.HyperLink = Nothing
        Me.Label460.Left = 0.1666667!
        Me.Label460.Name = "Label460"
        Me.Label460.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label460.Tag = ""
        Me.Label460.Text = "escrito de la fecha, hora y lugar de la audiencia de apelación en un plazo de 10 días calendario del envío de su solicitud, comuníquese de inmediato con la agencia local mencionada anteriormente."
        Me.Label460.Top = 6.048084!
        Me.Label460.Width = 7.364583!
        '
        'Label461
        '
        Me.Label461.Height = 0.1770833!
        Me.Label461.HyperLink = Nothing
        Me.Label461.Left = 1.729!
        Me.Label461.Name = "Label461"
        Me.Label461.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label461.Tag = ""
        Me.Label461.Text = "Puede comunicarse con la MELRATIA al 916-322-6233 para obtener más ayuda."
        Me.Label461.Top = 9.919001!
        Me.Label461.Width = 4.46875!
        '
        'Line462
        '
        Me.Line462.Height = 0!
        Me.Line462.Left = 0.125!
        Me.Line462.LineWeight = 0!
        Me.Line462.Name = "Line462"
        Me.Line462.Tag = ""
        Me.Line462.Top = 4.423084!
        Me.Line462.Width = 7.75!
        Me.Line462.X1 = 0.125!
        Me.Line462.X2 = 7.875!
        Me.Line462.Y1 = 4.423084!
        Me.Line462.Y2 = 4.423084!
        '
        'Label463
        '
        Me.Label463.Height = 0.3125!
        Me.Label463.HyperLink = Nothing
        Me.Label463.Left = 0.1666667!
        Me.Label463.Name = "Label463"
        Me.Label463.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label463.Tag = ""
        Me.Label463.Text = "Si lo prefiere, puede proporcionar la información para la apelación a la agencia en un documento aparte o por teléfono. Tambien puede solicitar que su audiencia sea grabada."
        Me.Label463.Top = 5.318917!
        Me.Label463.Width = 7.635417!
        '
        'Label465
        '
        Me.Label465.Height = 0.1875!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 2.4375!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label465.Tag = ""
        Me.Label465.Text = "** "
        Me.Label465.Top = 5.443917!
        Me.Label465.Width = 0.4895833!
        '
        'Label466
        '
        Me.Label466.Height = 0.1875!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 2.572917!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label466.Tag = ""
        Me.Label466.Text = "Guarde una copia de ambos lados de este formulario para sus registros."
        Me.Label466.Top = 5.46475!
        Me.Label466.Width = 4.375!
        '
        'Label467
        '
        Me.Label467.Height = 0.1875!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 6.979167!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label467.Tag = ""
        Me.Label467.Text = "** "
        Me.Label467.Top = 5.443917!
        Me.Label467.Width = 0.1666667!
        '
        'Label468
        '
        Me.Label468.Height = 0.1875!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 5.21875!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label468.Tag = ""
        Me.Label468.Text = "** "
        Me.Label468.Top = 5.871!
        Me.Label468.Width = 0.1666667!
        '
        'Label469
        '
        Me.Label469.Height = 0.1979167!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 5.364583!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label469.Tag = ""
        Me.Label469.Text = "Si no recibe una notificación por"
        Me.Label469.Top = 5.891834!
        Me.Label469.Width = 2.479167!
        '
        'Label470
        '
        Me.Label470.Height = 0.1875!
        Me.Label470.HyperLink = Nothing
        Me.Label470.Left = 4.729167!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label470.Tag = ""
        Me.Label470.Text = "** "
        Me.Label470.Top = 6.1835!
        Me.Label470.Width = 0.1666667!
        '
        'Label471
        '
        Me.Label471.Height = 0.375!
        Me.Label471.HyperLink = Nothing
        Me.Label471.Left = 0.125!
        Me.Label471.Name = "Label471"
        Me.Label471.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label471.Tag = ""
        Me.Label471.Text = "la audiencia programada, se considerará que usted ha desistido de su apelación, la resolución prevista en el Aviso de Resolución dejará de estar en suspensión y la resolución entrará en vigor."
        Me.Label471.Top = 6.839334!
        Me.Label471.Width = 7.791667!
        '
        'Label472
        '
        Me.Label472.Height = 0.1979167!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 2.916667!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Si ni usted ni su representante autorizado se presentan a la hora y en el lugar de  "
        Me.Label472.Top = 6.662251!
        Me.Label472.Width = 4.947917!
        '
        'Label473
        '
        Me.Label473.Height = 0.1875!
        Me.Label473.HyperLink = Nothing
        Me.Label473.Left = 2.75!
        Me.Label473.Name = "Label473"
        Me.Label473.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label473.Tag = ""
        Me.Label473.Text = "** "
        Me.Label473.Top = 6.662251!
        Me.Label473.Width = 0.1666667!
        '
        'Label474
        '
        Me.Label474.Height = 0.1875!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 0.125!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label474.Tag = ""
        Me.Label474.Text = "cree que el Aviso de Resolución es incorrecto. "
        Me.Label474.Top = 6.683084!
        Me.Label474.Width = 2.791667!
        '
        'Label476
        '
        Me.Label476.Height = 0.1979167!
        Me.Label476.HyperLink = Nothing
        Me.Label476.Left = 0.6354167!
        Me.Label476.Name = "Label476"
        Me.Label476.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label476.Tag = ""
        Me.Label476.Text = "Si no recibe la carta de decisión, comuníquese de inmediato con la agencia local mencionada anteriormente."
        Me.Label476.Top = 7.391083!
        Me.Label476.Width = 6.53125!
        '
        'Label478
        '
        Me.Label478.Height = 0.1875!
        Me.Label478.HyperLink = Nothing
        Me.Label478.Left = 0.5!
        Me.Label478.Name = "Label478"
        Me.Label478.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label478.Tag = ""
        Me.Label478.Text = "** "
        Me.Label478.Top = 7.391083!
        Me.Label478.Width = 0.1666667!
        '
        'Label480
        '
        Me.Label480.Height = 0.5104167!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.125!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = resources.GetString("Label480.Text")
        Me.Label480.Top = 8.104083!
        Me.Label480.Width = 7.833333!
        '
        'Label530
        '
        Me.Label530.Height = 0.21875!
        Me.Label530.HyperLink = Nothing
        Me.Label530.Left = 0.2548611!
        Me.Label530.Name = "Label530"
        Me.Label530.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: center"
        Me.Label530.Tag = ""
        Me.Label530.Text = "SÓLO PARA USO DE LA AGENCIA (FOR AGENCY USE ONLY)"
        Me.Label530.Top = 3.725167!
        Me.Label530.Width = 7.625!
        '
        'Label531
        '
        Me.Label531.Height = 0.2083333!
        Me.Label531.HyperLink = Nothing
        Me.Label531.Left = 4.4375!
        Me.Label531.Name = "Label531"
        Me.Label531.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label531.Tag = ""
        Me.Label531.Text = "Contact E-mail"
        Me.Label531.Top = 4.77725!
        Me.Label531.Width = 2.03125!
        '
        'Label532
        '
        Me.Label532.Height = 0.15625!
        Me.Label532.HyperLink = Nothing
        Me.Label532.Left = 4.4375!
        Me.Label532.Name = "Label532"
        Me.Label532.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label532.Tag = ""
        Me.Label532.Text = "Fax"
        Me.Label532.Top = 5.131417!
        Me.Label532.Width = 0.4270833!
        '
        'Label540
        '
        Me.Label540.Height = 0.1979167!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 7.177083!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label540.Tag = ""
        Me.Label540.Text = "** "
        Me.Label540.Top = 7.391083!
        Me.Label540.Width = 0.1979167!
        '
        'Label548
        '
        Me.Label548.Height = 0.2083333!
        Me.Label548.HyperLink = Nothing
        Me.Label548.Left = 0.125!
        Me.Label548.Name = "Label548"
        Me.Label548.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label548.Tag = ""
        Me.Label548.Text = "local. "
        Me.Label548.Top = 7.391083!
        Me.Label548.Width = 0.4583333!
        '
        'Text551
        '
        Me.Text551.DataField = "HearingAgencyCityState"
        Me.Text551.Height = 0.1666667!
        Me.Text551.Left = 4.448!
        Me.Text551.Name = "Text551"
        Me.Text551.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text551.Tag = ""
        Me.Text551.Text = "HearingAgencyCityState"
        Me.Text551.Top = 4.225417!
        Me.Text551.Width = 1.916667!
        '
        'HearingAgencyZip
        '
        Me.HearingAgencyZip.DataField = "HearingAgencyZip"
        Me.HearingAgencyZip.Height = 0.1666667!
        Me.HearingAgencyZip.Left = 6.479001!
        Me.HearingAgencyZip.Name = "HearingAgencyZip"
        Me.HearingAgencyZip.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.HearingAgencyZip.Tag = ""
        Me.HearingAgencyZip.Text = Nothing
        Me.HearingAgencyZip.Top = 4.224417!
        Me.HearingAgencyZip.Width = 1.395833!
        '
        'AppealsFax
        '
        Me.AppealsFax.DataField = "AppealsFax"
        Me.AppealsFax.Height = 0.1666667!
        Me.AppealsFax.Left = 4.4375!
        Me.AppealsFax.Name = "AppealsFax"
        Me.AppealsFax.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
    End Sub
End Class
