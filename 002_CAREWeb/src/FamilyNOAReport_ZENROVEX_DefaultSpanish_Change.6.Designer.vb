Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Change
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish_Change))
        '
        'Label328
        '
        Me.Label328.Height = 0.8229167!
        Me.Label328.HyperLink = Nothing
        Me.Label328.Left = 0.125!
        Me.Label328.Name = "Label328"
        Me.Label328.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label328.Tag = ""
        Me.Label328.Text = resources.GetString("Label328.Text")
        Me.Label328.Top = 7.704!
        Me.Label328.Width = 7.833333!
        '
        'Text332
        '
        Me.Text332.DataField = "AppealsContactExtension"
        Me.Text332.Height = 0.1666667!
        Me.Text332.Left = 2.0!
        Me.Text332.Name = "Text332"
        Me.Text332.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.Text332.Tag = ""
        Me.Text332.Text = "AppealsContactExtension"
        Me.Text332.Top = 5.083333!
        Me.Text332.Width = 0.8333333!
        '
        'Label334
        '
        Me.Label334.Height = 0.1666667!
        Me.Label334.HyperLink = Nothing
        Me.Label334.Left = 1.791667!
        Me.Label334.Name = "Label334"
        Me.Label334.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label334.Tag = ""
        Me.Label334.Text = "ex."
        Me.Label334.Top = 5.083333!
        Me.Label334.Width = 0.2083333!
        '
        'Label365
        '
        Me.Label365.Height = 0.3541667!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 0.1875!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label365.Tag = ""
        Me.Label365.Text = "Opcional- Explique las razones por las que cree que la resolución señalada en el r" &
    "everso de este Aviso de Resolución es incorrecta (adjunte más hojas si fuera nec" &
    "esario):"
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
        Me.Line310.Top = 4.177083!
        Me.Line310.Width = 7.708333!
        Me.Line310.X1 = 0.125!
        Me.Line310.X2 = 7.833333!
        Me.Line310.Y1 = 4.177083!
        Me.Line310.Y2 = 4.177083!
        '
        'Line311
        '
        Me.Line311.Height = 0!
        Me.Line311.Left = 0.125!
        Me.Line311.LineWeight = 0!
        Me.Line311.Name = "Line311"
        Me.Line311.Tag = ""
        Me.Line311.Top = 4.895833!
        Me.Line311.Width = 7.75!
        Me.Line311.X1 = 0.125!
        Me.Line311.X2 = 7.875!
        Me.Line311.Y1 = 4.895833!
        Me.Line311.Y2 = 4.895833!
        '
        'Line312
        '
        Me.Line312.Height = 0!
        Me.Line312.Left = 0.125!
        Me.Line312.LineWeight = 0!
        Me.Line312.Name = "Line312"
        Me.Line312.Tag = ""
        Me.Line312.Top = 5.25!
        Me.Line312.Width = 7.75!
        Me.Line312.X1 = 0.125!
        Me.Line312.X2 = 7.875!
        Me.Line312.Y1 = 5.25!
        Me.Line312.Y2 = 5.25!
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
        Me.Label387.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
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
        Me.Label388.Height = 0.8708333!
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
        Me.Label390.Top = 3.0!
        Me.Label390.Width = 4.061111!
        '
        'txtAgencyContact
        '
        Me.txtAgencyContact.CanGrow = False
        Me.txtAgencyContact.DataField = "AppealsContact"
        Me.txtAgencyContact.Height = 0.1666667!
        Me.txtAgencyContact.Left = 0.25!
        Me.txtAgencyContact.Name = "txtAgencyContact"
        Me.txtAgencyContact.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyContact.Tag = ""
        Me.txtAgencyContact.Text = "AppealsContact"
        Me.txtAgencyContact.Top = 4.708333!
        Me.txtAgencyContact.Width = 4.083333!
        '
        'Label434
        '
        Me.Label434.Height = 0.1666667!
        Me.Label434.HyperLink = Nothing
        Me.Label434.Left = 6.552001!
        Me.Label434.Name = "Label434"
        Me.Label434.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label434.Tag = ""
        Me.Label434.Text = "Family ID:"
        Me.Label434.Top = 9.869!
        Me.Label434.Width = 0.59375!
        '
        'Text435
        '
        Me.Text435.DataField = "FamilyID"
        Me.Text435.Height = 0.1666667!
        Me.Text435.Left = 7.156168!
        Me.Text435.Name = "Text435"
        Me.Text435.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text435.Tag = ""
        Me.Text435.Text = "FamilyID"
        Me.Text435.Top = 9.869!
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
        Me.Label454.Top = 3.3125!
        Me.Label454.Width = 4.061806!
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
        Me.Label455.Top = 3.3125!
        Me.Label455.Width = 3.770139!
        '
        'Label456
        '
        Me.Label456.Height = 0.25!
        Me.Label456.HyperLink = Nothing
        Me.Label456.Left = 0.25!
        Me.Label456.Name = "Label456"
        Me.Label456.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label456.Tag = ""
        Me.Label456.Text = "Nombre del representante autorizado:"
        Me.Label456.Top = 3.291667!
        Me.Label456.Width = 3.5625!
        '
        'Label457
        '
        Me.Label457.Height = 0.21875!
        Me.Label457.HyperLink = Nothing
        Me.Label457.Left = 3.989583!
        Me.Label457.Name = "Label457"
        Me.Label457.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label457.Tag = ""
        Me.Label457.Text = "Firma del padre/madre                                                                   Fecha"
        Me.Label457.Top = 3.302083!
        Me.Label457.Width = 3.96875!
        '
        'Label458
        '
        Me.Label458.Height = 0.28125!
        Me.Label458.HyperLink = Nothing
        Me.Label458.Left = 3.958333!
        Me.Label458.Name = "Label458"
        Me.Label458.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label458.Tag = ""
        Me.Label458.Text = "        Marque la casilla si necesita un intérprete en la audiencia. Idioma que " &
    vbCrLf & "        necesita: "
        Me.Label458.Top = 3.010417!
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
        Me.Box459.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box459.Tag = ""
        Me.Box459.Top = 3.052083!
        Me.Box459.Width = 0.1402778!
        '
        'Label460
        '
        Me.Label460.Height = 0.3541667!
        Me.Label460.HyperLink = Nothing
        Me.Label460.Left = 0.1666667!
        Me.Label460.Name = "Label460"
        Me.Label460.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align: l" &
    "eft; text-decoration: underline"
        Me.Label460.Tag = ""
        Me.Label460.Text = "escrito de la fecha, hora y lugar de la audiencia de apelación en un plazo de 10 d" &
    "ías calendario del envío de su solicitud, comuníquese de inmediato con la agenci" &
    "a local mencionada anteriormente."
        Me.Label460.Top = 6.131084!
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
        Me.Label461.Top = 9.869!
        Me.Label461.Width = 4.46875!
        '
        'Line462
        '
        Me.Line462.Height = 0!
        Me.Line462.Left = 0.125!
        Me.Line462.LineWeight = 0!
        Me.Line462.Name = "Line462"
        Me.Line462.Tag = ""
        Me.Line462.Top = 4.541667!
        Me.Line462.Width = 7.75!
        Me.Line462.X1 = 0.125!
        Me.Line462.X2 = 7.875!
        Me.Line462.Y1 = 4.541667!
        Me.Line462.Y2 = 4.541667!
        '
        'Label463
        '
        Me.Label463.Height = 0.3125!
        Me.Label463.HyperLink = Nothing
        Me.Label463.Left = 0.1666667!
        Me.Label463.Name = "Label463"
        Me.Label463.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label463.Tag = ""
        Me.Label463.Text = "Si lo prefiere, puede proporcionar la información para la apelación a la agencia e" &
    "n un documento aparte o por teléfono. Tambien puede solicitar que su audiencia s" &
    "ea grabada."
        Me.Label463.Top = 5.4375!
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
        Me.Label465.Top = 5.5625!
        Me.Label465.Width = 0.4895833!
        '
        'Label466
        '
        Me.Label466.Height = 0.1875!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 2.572917!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline"
        Me.Label466.Tag = ""
        Me.Label466.Text = "Guarde una copia de ambos lados de este formulario para sus registros."
        Me.Label466.Top = 5.583333!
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
        Me.Label467.Top = 5.5625!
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
        Me.Label468.Top = 5.954!
        Me.Label468.Width = 0.1666667!
        '
        'Label469
        '
        Me.Label469.Height = 0.1979167!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 5.364583!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align: l" &
    "eft; text-decoration: underline"
        Me.Label469.Tag = ""
        Me.Label469.Text = "Si no recibe una notificación por"
        Me.Label469.Top = 5.974834!
        Me.Label469.Width = 2.479167!
        '
        'Label470
        '
        Me.Label470.Height = 0.1875!
        Me.Label470.HyperLink = Nothing
        Me.Label470.Left = 4.699!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label470.Tag = ""
        Me.Label470.Text = "** "
        Me.Label470.Top = 6.266168!
        Me.Label470.Width = 0.1666667!
        '
        'Label471
        '
        Me.Label471.Height = 0.375!
        Me.Label471.HyperLink = Nothing
        Me.Label471.Left = 0.125!
        Me.Label471.Name = "Label471"
        Me.Label471.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration" &
    ": underline"
        Me.Label471.Tag = ""
        Me.Label471.Text = "la audiencia programada, se considerará que usted ha desistido de su apelación, la" &
    " resolución prevista en el Aviso de Resolución dejará de estar en suspensión y l" &
    "a resolución entrará en vigor."
        Me.Label471.Top = 6.879251!
        Me.Label471.Width = 7.791667!
        '
        'Label472
        '
        Me.Label472.Height = 0.1979167!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 2.916667!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Si ni usted ni su representante autorizado se presentan a la hora y en el lugar de" &
    "  "
        Me.Label472.Top = 6.702168!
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
        Me.Label473.Top = 6.702168!
        Me.Label473.Width = 0.1666667!
        '
        'Label474
        '
        Me.Label474.Height = 0.1875!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 0.125!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label474.Tag = ""
        Me.Label474.Text = "cree que el Aviso de Resolución es incorrecto. "
        Me.Label474.Top = 6.723001!
        Me.Label474.Width = 2.791667!
        '
        'Label476
        '
        Me.Label476.Height = 0.1979167!
        Me.Label476.HyperLink = Nothing
        Me.Label476.Left = 0.6354167!
        Me.Label476.Name = "Label476"
        Me.Label476.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align: l" &
    "eft; text-decoration: underline"
        Me.Label476.Tag = ""
        Me.Label476.Text = "Si no recibe la carta de decisión, comuníquese de inmediato con la agencia local m" &
    "encionada anteriormente."
        Me.Label476.Top = 7.431083!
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
        Me.Label478.Top = 7.431083!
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
        Me.Label480.Top = 8.131083!
        Me.Label480.Width = 7.833333!
        '
        'Label530
        '
        Me.Label530.Height = 0.21875!
        Me.Label530.HyperLink = Nothing
        Me.Label530.Left = 0.2548611!
        Me.Label530.Name = "Label530"
        Me.Label530.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "center"
        Me.Label530.Tag = ""
        Me.Label530.Text = "SÓLO PARA USO DE LA AGENCIA (FOR AGENCY USE ONLY)"
        Me.Label530.Top = 3.84375!
        Me.Label530.Width = 7.625!
        '
        'Label531
        '
        Me.Label531.Height = 0.2083333!
        Me.Label531.HyperLink = Nothing
        Me.Label531.Left = 4.447917!
        Me.Label531.Name = "Label531"
        Me.Label531.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label531.Tag = ""
        Me.Label531.Text = "Contact E-mail"
        Me.Label531.Top = 4.895833!
        Me.Label531.Width = 2.03125!
        '
        'Label532
        '
        Me.Label532.Height = 0.15625!
        Me.Label532.HyperLink = Nothing
        Me.Label532.Left = 4.447917!
        Me.Label532.Name = "Label532"
        Me.Label532.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label532.Tag = ""
        Me.Label532.Text = "Fax"
        Me.Label532.Top = 5.25!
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
        Me.Label540.Top = 7.431083!
        Me.Label540.Width = 0.1979167!
        '
        'Label862
        '
        Me.Label862.Height = 0.2083333!
        Me.Label862.HyperLink = Nothing
        Me.Label862.Left = 0.125!
        Me.Label862.Name = "Label862"
        Me.Label862.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label862.Tag = ""
        Me.Label862.Text = "local. "
        Me.Label862.Top = 7.431083!
        Me.Label862.Width = 0.4583333!
        '
        'Text551
        '
        Me.Text551.CanGrow = False
        Me.Text551.DataField = "HearingAgencyCityState"
        Me.Text551.Height = 0.1666667!
        Me.Text551.Left = 4.448!
        Me.Text551.Name = "Text551"
        Me.Text551.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whi" &
    "te-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text551.Tag = ""
        Me.Text551.Text = "HearingAgencyCityState"
        Me.Text551.Top = 4.344!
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
        Me.HearingAgencyZip.Text = "=FormatField([HearingAgencyZip],""ZipCode"")"
        Me.HearingAgencyZip.Top = 4.343!
        Me.HearingAgencyZip.Width = 1.395833!
        '
        'AppealsFax
        '
        Me.AppealsFax.DataField = "AppealsFax"
        Me.AppealsFax.Height = 0.1666667!
        Me.AppealsFax.Left = 4.447917!
        Me.AppealsFax.Name = "AppealsFax"
        Me.AppealsFax.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.AppealsFax.Tag = ""
        Me.AppealsFax.Text = "AppealsFax"
        Me.AppealsFax.Top = 5.0625!
        Me.AppealsFax.Width = 1.0!
        '
        'AppealsEmail
        '
        Me.AppealsEmail.DataField = "AppealsEmail"
        Me.AppealsEmail.Height = 0.1666667!
        Me.AppealsEmail.Left = 4.447917!
        Me.AppealsEmail.Name = "AppealsEmail"
        Me.AppealsEmail.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.AppealsEmail.Tag = ""
        Me.AppealsEmail.Text = "AppealsEmail"
        Me.AppealsEmail.Top = 4.708333!
        Me.AppealsEmail.Width = 3.458333!
        '
        'Text558
        '
        Me.Text558.DataField = "AppealDate"
        Me.Text558.Height = 0.1298611!
        Me.Text558.Left = 4.338!
        Me.Text558.Name = "Text558"
        Me.Text558.OutputFormat = resources.GetString("Text558.OutputFormat")
        Me.Text558.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center; text-decoration: underline"
        Me.Text558.Tag = ""
        Me.Text558.Text = "AppealDate"
        Me.Text558.Top = 0.5840001!
        Me.Text558.Width = 0.5990005!
        '
        'Label863
        '
        Me.Label863.Height = 0.1875!
        Me.Label863.HyperLink = Nothing
        Me.Label863.Left = 3.865!
        Me.Label863.Name = "Label863"
        Me.Label863.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label863.Tag = ""
        Me.Label863.Text = "** "
        Me.Label863.Top = 7.046!
        Me.Label863.Width = 0.1666667!
        '
        'GroupFooter5
        '
        Me.GroupFooter5.Height = 0.0!
        Me.GroupFooter5.Name = "GroupFooter5"
        '
        'GroupHeader6
        '
        Me.GroupHeader6.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label533, Me.Label534, Me.Label536, Me.Label537, Me.Label538, Me.Text542, Me.NOADate, Me.Label556, Me.Label864})
        Me.GroupHeader6.Height = 1.708333!
        Me.GroupHeader6.Name = "GroupHeader6"
        '
        'Label533
        '
        Me.Label533.Height = 0.4791667!
        Me.Label533.HyperLink = Nothing
        Me.Label533.Left = 0.0!
        Me.Label533.Name = "Label533"
        Me.Label533.Style = "color: Black; font-size: 13pt; font-weight: bold; text-align: center; text-decora" &
    "tion: underline"
        Me.Label533.Tag = ""
        Me.Label533.Text = "AVISO DE RESOLUCIÓN-DEBIDO A CAMBIOS EN LAS CIRCUNSTANCIAS FAMILIARES"
        Me.Label533.Top = 0.0!
        Me.Label533.Width = 8.0!
        '
        'Label534
        '
        Me.Label534.Height = 0.25!
        Me.Label534.HyperLink = Nothing
        Me.Label534.Left = 0.7500001!
        Me.Label534.Name = "Label534"
        Me.Label534.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label534.Tag = ""
        Me.Label534.Text = "Horario de cuidado infantil aprobado para: _____________________________________"
        Me.Label534.Top = 0.479!
        Me.Label534.Width = 7.166667!
        '
        'Label536
        '
        Me.Label536.Height = 0.25!
        Me.Label536.HyperLink = Nothing
        Me.Label536.Left = 0.75!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label536.Tag = ""
        Me.Label536.Text = "Para el Aviso de Resolución expedido el: ____________________________"
        Me.Label536.Top = 1.041667!
        Me.Label536.Width = 7.166667!
        '
        'Label537
        '
        Me.Label537.Height = 0.15625!
        Me.Label537.HyperLink = Nothing
        Me.Label537.Left = 4.104!
        Me.Label537.Name = "Label537"
        Me.Label537.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": left"
        Me.Label537.Tag = ""
        Me.Label537.Text = "Fecha del Aviso de Resolución"
        Me.Label537.Top = 1.262!
        Me.Label537.Width = 1.583333!
        '
        'Label538
        '
        Me.Label538.Height = 0.15625!
        Me.Label538.HyperLink = Nothing
        Me.Label538.Left = 4.104167!
        Me.Label538.Name = "Label538"
        Me.Label538.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" &
    ": left"
        Me.Label538.Tag = ""
        Me.Label538.Text = "Nombre del padre/madre"
        Me.Label538.Top = 0.6873334!
        Me.Label538.Width = 1.40625!
        '
        'Text542
        '
        Me.Text542.CanGrow = False
        Me.Text542.DataField = "FamilyName"
        Me.Text542.Height = 0.1875!
        Me.Text542.Left = 4.104!
        Me.Text542.Name = "Text542"
        Me.Text542.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text542.Tag = ""
        Me.Text542.Text = "FamilyName"
        Me.Text542.Top = 0.4376668!
        Me.Text542.Width = 3.020833!
        '
        'NOADate
        '
        Me.NOADate.DataField = "NOADate"
        Me.NOADate.Height = 0.2083329!
        Me.NOADate.Left = 3.937!
        Me.NOADate.Name = "NOADate"
        Me.NOADate.OutputFormat = resources.GetString("NOADate.OutputFormat")
        Me.NOADate.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.NOADate.Tag = ""
        Me.NOADate.Text = "NOADate"
        Me.NOADate.Top = 0.9990001!
        Me.NOADate.Width = 2.157!
        '
        'Label556
        '
        Me.Label556.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label556.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label556.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label556.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label556.Height = 0.1979167!
        Me.Label556.HyperLink = Nothing
        Me.Label556.Left = 0.0!
        Me.Label556.Name = "Label556"
        Me.Label556.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label556.Tag = ""
        Me.Label556.Text = "  Horario de cuidado infantil aprobado "
        Me.Label556.Top = 1.5!
        Me.Label556.Width = 8.0!
        '
        'Label864
        '
        Me.Label864.Height = 0.2083333!
        Me.Label864.HyperLink = Nothing
        Me.Label864.Left = 2.583333!
        Me.Label864.Name = "Label864"
        Me.Label864.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label864.Tag = ""
        Me.Label864.Text = "(Llene toda la información de los menores aprobados para recibir los servicios)."
        Me.Label864.Top = 1.5!
        Me.Label864.Width = 5.28125!
        '
        'GroupFooter6
        '
        Me.GroupFooter6.Height = 0.0!
        Me.GroupFooter6.Name = "GroupFooter6"
        '
        'GroupHeader7
        '
        Me.GroupHeader7.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label701, Me.SubNOAChildrenScheduleSpanish})
        Me.GroupHeader7.Height = 7.417167!
        Me.GroupHeader7.Name = "GroupHeader7"
        '
        'Label701
        '
        Me.Label701.Height = 0.6041667!
        Me.Label701.HyperLink = Nothing
        Me.Label701.Left = 1.862645E-09!
        Me.Label701.Name = "Label701"
        Me.Label701.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label701.Tag = ""
        Me.Label701.Text = "Departamento de Educación de California " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Julio de 2014" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label701.Top = 6.813!
        Me.Label701.Width = 3.541667!
        '
        'SubNOAChildrenScheduleSpanish
        '
        Me.SubNOAChildrenScheduleSpanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SubNOAChildrenScheduleSpanish.CloseBorder = False
        Me.SubNOAChildrenScheduleSpanish.Height = 1.375!
        Me.SubNOAChildrenScheduleSpanish.Left = 0.0!
        Me.SubNOAChildrenScheduleSpanish.Name = "SubNOAChildrenScheduleSpanish"
        Me.SubNOAChildrenScheduleSpanish.Report = Nothing
        Me.SubNOAChildrenScheduleSpanish.ReportName = "rptFamilyNOA_Spanish_ChildrenSchedule"
        Me.SubNOAChildrenScheduleSpanish.Top = 0.0!
        Me.SubNOAChildrenScheduleSpanish.Width = 7.96875!
        '
        'GroupFooter7
        '
        Me.GroupFooter7.Height = 0.0!
        Me.GroupFooter7.Name = "GroupFooter7"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'HearingAgencyStreetAddress
        '
        Me.HearingAgencyStreetAddress.CanGrow = False
        Me.HearingAgencyStreetAddress.DataField = "HearingAgencyStreetAddress_ZALDEMEX"
        Me.HearingAgencyStreetAddress.Height = 0.1839992!
        Me.HearingAgencyStreetAddress.Left = 2.322!
        Me.HearingAgencyStreetAddress.Name = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.HearingAgencyStreetAddress.Tag = ""
        Me.HearingAgencyStreetAddress.Text = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Top = 9.008!
        Me.HearingAgencyStreetAddress.Width = 3.5!
        '
        'txtHearingCityStateZipCode
        '
        Me.txtHearingCityStateZipCode.CanGrow = False
        Me.txtHearingCityStateZipCode.DataField = "HearingAgencyCityStateZip_ZALDEMEX"
        Me.txtHearingCityStateZipCode.Height = 0.1669996!
        Me.txtHearingCityStateZipCode.Left = 2.322!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.txtHearingCityStateZipCode.Top = 9.192!
        Me.txtHearingCityStateZipCode.Width = 3.5!
        '
        'txtAppealsContact
        '
        Me.txtAppealsContact.CanGrow = False
        Me.txtAppealsContact.DataField = "FormattedAppealsContact_ZALDEMEX"
        Me.txtAppealsContact.DistinctField = ""
        Me.txtAppealsContact.Height = 0.166!
        Me.txtAppealsContact.Left = 2.312!
        Me.txtAppealsContact.Name = "txtAppealsContact"
    End Sub

End Class
