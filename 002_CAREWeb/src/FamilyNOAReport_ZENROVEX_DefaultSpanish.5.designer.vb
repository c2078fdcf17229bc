Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish))
        Me.Text367.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text367.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.DataField = "ActionJustification"
        Me.Text367.Height = 0.448!
        Me.Text367.Left = 0!
        Me.Text367.Name = "Text367"
        Me.Text367.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & 
            "lign: left; vertical-align: top"
        Me.Text367.Tag = "Source=NOAText"
        Me.Text367.Text = "=""" & vbCrLf & vbCrLf & """ & [ActionJustification]"
        Me.Text367.Top = 0!
        Me.Text367.Width = 8.0!
        '
        'Label368
        '
        Me.Label368.Height = 0.2083333!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 0.042!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label368.Tag = ""
        Me.Label368.Text = "Justificación de la Acción"
        Me.Label368.Top = 0.001!
        Me.Label368.Width = 2.5!
        '
        'txtActionJustification
        '
        Me.txtActionJustification.DataField = "ActionJustification"
        Me.txtActionJustification.Height = 0.1666667!
        Me.txtActionJustification.Left = 6.958333!
        Me.txtActionJustification.Name = "txtActionJustification"
        Me.txtActionJustification.Style = "background-color: Red; color: Black; font-size: 8pt; font-weight: normal; text-" & 
            "align: left"
        Me.txtActionJustification.Tag = ""
        Me.txtActionJustification.Text = "ActionJustification"
        Me.txtActionJustification.Top = 0.04166667!
        Me.txtActionJustification.Visible = False
        Me.txtActionJustification.Width = 1.0!
        '
        'GroupFooter7
        '
        Me.GroupFooter7.Height = 0.0!
        Me.GroupFooter7.Name = "GroupFooter7"
        Me.GroupFooter7.Visible = False
        '
        'GroupHeader8
        '
        Me.GroupHeader8.BackColor = System.Drawing.Color.White
        Me.GroupHeader8.CanGrow = False
        Me.GroupHeader8.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAgencyName, Me.Label264, Me.Label265, Me.Label266, Me.Line267, Me.Line268, Me.Line269, Me.txtSpecialist, Me.Label274, Me.Line410, Me.Label411, Me.txtFamilyID, Me.SignImage})
        Me.GroupHeader8.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader8.Height = 1.208333!
        Me.GroupHeader8.KeepTogether = True
        Me.GroupHeader8.Name = "GroupHeader8"
        Me.GroupHeader8.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 3.458333!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & 
            "-align: left"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.01041667!
        Me.txtAgencyName.Width = 4.5!
        '
        'Label264
        '
        Me.Label264.Height = 0.2083333!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.04166667!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "8. Nombre de la agencia"
        Me.Label264.Top = 0!
        Me.Label264.Width = 3.375!
        '
        'Label265
        '
        Me.Label265.Height = 0.1979167!
        Me.Label265.HyperLink = Nothing
        Me.Label265.Left = 0.04166667!
        Me.Label265.Name = "Label265"
        Me.Label265.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label265.Tag = ""
        Me.Label265.Text = "9. Nombre/Cargo del representante de la agencia"
        Me.Label265.Top = 0.25!
        Me.Label265.Width = 3.375!
        '
        'Label266
        '
        Me.Label266.Height = 0.1979167!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 0.04166667!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label266.Tag = ""
        Me.Label266.Text = "10. Firma del representante de la agencia"
        Me.Label266.Top = 0.5!
        Me.Label266.Width = 3.375!
        '
        'Line267
        '
        Me.Line267.Height = 0.0!
        Me.Line267.Left = 3.458333!
        Me.Line267.LineWeight = 0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 0.1770833!
        Me.Line267.Width = 4.541667!
        Me.Line267.X1 = 3.458333!
        Me.Line267.X2 = 8.0!
        Me.Line267.Y1 = 0.1770833!
        Me.Line267.Y2 = 0.1770833!
        '
        'Line268
        '
        Me.Line268.Height = 0.0!
        Me.Line268.Left = 3.458333!
        Me.Line268.LineWeight = 0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 0.4166667!
        Me.Line268.Width = 4.541667!
        Me.Line268.X1 = 3.458333!
        Me.Line268.X2 = 8.0!
        Me.Line268.Y1 = 0.4166667!
        Me.Line268.Y2 = 0.4166667!
        '
        'Line269
        '
        Me.Line269.Height = 0.0!
        Me.Line269.Left = 3.458333!
        Me.Line269.LineWeight = 0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 0.6666667!
        Me.Line269.Width = 4.541667!
        Me.Line269.X1 = 3.458333!
        Me.Line269.X2 = 8.0!
        Me.Line269.Y1 = 0.6666667!
        Me.Line269.Y2 = 0.6666667!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "Specialist"
        Me.txtSpecialist.Height = 0.1666667!
        Me.txtSpecialist.Left = 3.458333!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & 
            "-align: left"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "Specialist"
        Me.txtSpecialist.Top = 0.25!
        Me.txtSpecialist.Width = 4.5!
        '
        'Label274
        '
        Me.Label274.Height = 0.15625!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 1.291667!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align" & 
            ": center"
        Me.Label274.Tag = ""
        Me.Label274.Text = "La agencia debe completar la información al reverso antes de que se emita el Avis" & 
            "o de Resolución."
        Me.Label274.Top = 0.75!
        Me.Label274.Width = 5.583333!
        '
        'Line410
        '
        Me.Line410.Height = 0.0!
        Me.Line410.Left = 3.458333!
        Me.Line410.LineWeight = 0!
        Me.Line410.Name = "Line410"
        Me.Line410.Tag = ""
        Me.Line410.Top = 0.4166667!
        Me.Line410.Width = 4.541667!
        Me.Line410.X1 = 3.458333!
        Me.Line410.X2 = 8.0!
        Me.Line410.Y1 = 0.4166667!
        Me.Line410.Y2 = 0.4166667!
        '
        'Label411
        '
        Me.Label411.Height = 0.1666667!
        Me.Label411.HyperLink = Nothing
        Me.Label411.Left = 6.65625!
        Me.Label411.Name = "Label411"
        Me.Label411.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label411.Tag = ""
        Me.Label411.Text = "Family ID:"
        Me.Label411.Top = 0.9694445!
        Me.Label411.Width = 0.625!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 7.302083!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & 
            "lign: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.96875!
        Me.txtFamilyID.Width = 0.6666667!
        '
        'SignImage
        '
        Me.SignImage.DataField = "Signature"
        Me.SignImage.Height = 0.25!
        Me.SignImage.HyperLink = Nothing
        Me.SignImage.ImageData = Nothing
        Me.SignImage.Left = 3.458!
        Me.SignImage.LineWeight = 4!
        Me.SignImage.Name = "SignImage"
        Me.SignImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Stretch
        Me.SignImage.Top = 0.448!
        Me.SignImage.Width = 4.532!
        '
        'GroupFooter8
        '
        Me.GroupFooter8.Height = 0.0!
        Me.GroupFooter8.Name = "GroupFooter8"
        Me.GroupFooter8.Visible = False
        '
        'GroupHeader9
        '
        Me.GroupHeader9.BackColor = System.Drawing.Color.White
        Me.GroupHeader9.CanGrow = False
        Me.GroupHeader9.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label277, Me.Label278, Me.Label279})
        Me.GroupHeader9.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader9.Height = 1.125!
        Me.GroupHeader9.KeepTogether = True
        Me.GroupHeader9.Name = "GroupHeader9"
        '
        'Label277
        '
        Me.Label277.Height = 0.2916667!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 0.0!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label277.Tag = ""
        Me.Label277.Text = "NOTICE OF ACTION"
        Me.Label277.Top = 0.0!
        Me.Label277.Width = 3.083333!
        '
        'Label278
        '
        Me.Label278.Height = 0.15625!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 0.0!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label278.Tag = ""
        Me.Label278.Text = "CD-7617 (Rev. 6/14) (REVERSE)"
        Me.Label278.Top = 0.25!
        Me.Label278.Width = 1.697917!
        '
        'Label279
        '
        Me.Label279.Height = 0.5625!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.0!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = resources.GetString("Label279.Text")
        Me.Label279.Top = 0.5416667!
        Me.Label279.Width = 7.875!
        '
        'GroupFooter9
        '
        Me.GroupFooter9.Height = 0.0!
        Me.GroupFooter9.Name = "GroupFooter9"
        Me.GroupFooter9.Visible = False
        '
        'GroupHeader10
        '
        Me.GroupHeader10.BackColor = System.Drawing.Color.White
        Me.GroupHeader10.CanGrow = False
        Me.GroupHeader10.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label383, Me.Label385, Me.Label381, Me.Label280, Me.Label281, Me.Label283, Me.Line284, Me.Label285, Me.Label287, Me.Label288, Me.Label289, Me.Line293, Me.Label294, Me.Label295, Me.Label297, Me.Box298, Me.Label300, Me.Label301, Me.Label303, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label309, Me.txtAgency, Me.txtAgencyStreetAddress, Me.txtCityStateZip, Me.txtAgencyContact, Me.Label321, Me.Label322, Me.Label323, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.Label328, Me.Label334, Me.Label365, Me.Line310, Me.Line311, Me.Line312, Me.Line313, Me.Label380, Me.Label382, Me.Label386, Me.Label388, Me.Label413, Me.Text414, Me.txtAgencyPhone, Me.txtAgencyPhoneExt, Me.Label387, Me.Label384, Me.Shape1, Me.Label390, Me.HearingAgencyStreetAddress, Me.txtHearingCityStateZipCode, Me.txtAppealsContact, Me.txtHearingPhone, Me.TextBox14, Me.TextBox15, Me.TextBox26, Me.TextBox16})
        Me.GroupHeader10.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader10.Height = 9.191695!
        Me.GroupHeader10.KeepTogether = True
        Me.GroupHeader10.Name = "GroupHeader10"
        '
        'Label383
        '
        Me.Label383.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Height = 0.3333333!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 6.375!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label383.Tag = ""
        Me.Label383.Text = "  "
        Me.Label383.Top = 0.5833333!
        Me.Label383.Width = 1.583333!
        '
        'Label385
        '
        Me.Label385.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Height = 2.75!
        Me.Label385.HyperLink = Nothing
        Me.Label385.Left = 0.0!
        Me.Label385.Name = "Label385"
        Me.Label385.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label385.Tag = ""
        Me.Label385.Text = "  "
        Me.Label385.Top = 0.9166667!
        Me.Label385.Width = 7.958333!
        '
        'Label381
        '
        Me.Label381.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label381.Height = 0.3333333!
        Me.Label381.HyperLink = Nothing
        Me.Label381.Left = 0.0!
        Me.Label381.Name = "Label381"
        Me.Label381.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label381.Tag = ""
        Me.Label381.Text = "  "
        Me.Label381.Top = 0.5833333!
        Me.Label381.Width = 4.208333!
        '
        'Label280
        '
        Me.Label280.Height = 0.1979167!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 0.0!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label280.Tag = ""
        Me.Label280.Text = "Paso 1:"
        Me.Label280.Top = 0.04166667!
        Me.Label280.Width = 0.5520833!
        '
        'Label281
        '
        Me.Label281.Height = 0.1666667!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.5416667!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label281.Tag = ""
        Me.Label281.Text = "Complete la siguiente información de apelación para solicitar una audiencia local" & 
            ":"
        Me.Label281.Top = 0.0625!
        Me.Label281.Width = 4.333333!
        '
        'Label283
        '
        Me.Label283.Height = 0.15625!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.04166667!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label283.Tag = ""
        Me.Label283.Text = "Nombre del padre/madre/cuidador(a)"
        Me.Label283.Top = 0.25!
        Me.Label283.Width = 2.104167!
        '
        'Line284
        '
        Me.Line284.Height = 0.0!
        Me.Line284.Left = 0.0!
        Me.Line284.LineWeight = 0!
        Me.Line284.Name = "Line284"
        Me.Line284.Tag = ""
        Me.Line284.Top = 0.5833333!
        Me.Line284.Width = 7.96875!
        Me.Line284.X1 = 0.0!
        Me.Line284.X2 = 7.96875!
        Me.Line284.Y1 = 0.5833333!
        Me.Line284.Y2 = 0.5833333!
        '
        'Label285
        '
        Me.Label285.Height = 0.1666667!
        Me.Label285.HyperLink = Nothing
        Me.Label285.Left = 0.04166667!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label285.Tag = ""
        Me.Label285.Text = "Domicilio"
        Me.Label285.Top = 0.5833333!
        Me.Label285.Width = 0.5833333!
        '
        'Label287
        '
        Me.Label287.Height = 0.1666667!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 5.0!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label287.Tag = ""
        Me.Label287.Text = "N.º de teléfono"
        Me.Label287.Top = 0.25!
        Me.Label287.Width = 1.333333!
        '
        'Label288
        '
        Me.Label288.Height = 0.1666667!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 4.25!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label288.Tag = ""
        Me.Label288.Text = "Ciudad"
        Me.Label288.Top = 0.5833333!
        Me.Label288.Width = 0.5833333!
        '
        'Label289
        '
        Me.Label289.Height = 0.15625!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 6.416667!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Código postal"
        Me.Label289.Top = 0.5833333!
        Me.Label289.Width = 0.875!
        '
        'Line293
        '
        Me.Line293.Height = 0.0!
        Me.Line293.Left = 0.0!
        Me.Line293.LineWeight = 0!
        Me.Line293.Name = "Line293"
        Me.Line293.Tag = ""
        Me.Line293.Top = 3.666667!
        Me.Line293.Width = 7.96875!
        Me.Line293.X1 = 0.0!
        Me.Line293.X2 = 7.96875!
        Me.Line293.Y1 = 3.666667!
        Me.Line293.Y2 = 3.666667!
        '
        'Label294
        '
        Me.Label294.Height = 0.1666667!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 2.375!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label294.Tag = ""
        Me.Label294.Text = "Firma de la persona que solicita una audiencia local"
        Me.Label294.Top = 3.666667!
        Me.Label294.Width = 3.458333!
        '
        'Label295
        '
        Me.Label295.Height = 0.1666667!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 6.416667!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label295.Tag = ""
        Me.Label295.Text = "Fecha"
        Me.Label295.Top = 3.666667!
        Me.Label295.Width = 0.5833333!
        '
        'Label297
        '
        Me.Label297.Height = 0.3333333!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 0.04166667!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label297.Tag = ""
        Me.Label297.Text = "Marque la casilla si necesita un intérprete en la audiencia local:"
        Me.Label297.Top = 3.791667!
        Me.Label297.Width = 1.791667!
        '
        'Box298
        '
        Me.Box298.BackColor = System.Drawing.Color.White
        Me.Box298.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Height = 0.1666667!
        Me.Box298.Left = 1.875!
        Me.Box298.Name = "Box298"
        Me.Box298.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box298.Tag = ""
        Me.Box298.Top = 3.833333!
        Me.Box298.Width = 0.1666667!
        '
        'Label300
        '
        Me.Label300.Height = 0.15625!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.0!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Paso 2:"
        Me.Label300.Top = 4.167!
        Me.Label300.Width = 0.5520833!
        '
        'Label301
        '
        Me.Label301.Height = 0.15625!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.5833333!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "Envíe por correo o entregue la solicitud de audiencia local dentro de los 14 días " & 
            "posteriores a la recepción de este aviso a:"
        Me.Label301.Top = 4.167!
        Me.Label301.Width = 7.333333!
        '
        'Label303
        '
        Me.Label303.Height = 0.1666667!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 0.5826389!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoratio" & 
            "n: underline"
        Me.Label303.Tag = ""
        Me.Label303.Text = "La agencia debe completar esta sección antes de entregar este aviso"
        Me.Label303.Top = 4.333667!
        Me.Label303.Width = 4.229167!
        '
        'Label305
        '
        Me.Label305.Height = 0.2083333!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.5833333!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label305.Tag = ""
        Me.Label305.Text = "A. Nombre de la agencia"
        Me.Label305.Top = 4.542!
        Me.Label305.Width = 1.958333!
        '
        'Label306
        '
        Me.Label306.Height = 0.1875!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.5833333!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label306.Tag = ""
        Me.Label306.Text = "B. Dirección de la agencia"
        Me.Label306.Top = 4.792!
        Me.Label306.Width = 1.957639!
        '
        'Label307
        '
        Me.Label307.Height = 0.1979167!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.5833333!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label307.Tag = ""
        Me.Label307.Text = "C. Ciudad/estado/código postal"
        Me.Label307.Top = 5.042!
        Me.Label307.Width = 2.104167!
        '
        'Label308
        '
        Me.Label308.Height = 0.1979167!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.5833333!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label308.Tag = ""
        Me.Label308.Text = "D. Nombre del contacto de la agencia"
        Me.Label308.Top = 5.292!
        Me.Label308.Width = 2.5!
        '
        'Label309
        '
        Me.Label309.Height = 0.1979167!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.5833333!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label309.Tag = ""
        Me.Label309.Text = "E. Número de teléfono de la agencia"
        Me.Label309.Top = 5.542!
        Me.Label309.Width = 2.416667!
        '
        'txtAgency
        '
        Me.txtAgency.DataField = "AgencyName"
        Me.txtAgency.Height = 0.1666667!
        Me.txtAgency.Left = 3.166667!
        Me.txtAgency.Name = "txtAgency"
        Me.txtAgency.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & 
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgency.Tag = ""
        Me.txtAgency.Text = "AgencyName"
        Me.txtAgency.Top = 4.542!
        Me.txtAgency.Width = 4.75!
        '
        'txtAgencyStreetAddress
        '
        Me.txtAgencyStreetAddress.DataField = "HearingAgencyStreetAddress"
        Me.txtAgencyStreetAddress.Height = 0.1666667!
        Me.txtAgencyStreetAddress.Left = 3.166667!
        Me.txtAgencyStreetAddress.Name = "txtAgencyStreetAddress"
        Me.txtAgencyStreetAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & 
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyStreetAddress.Tag = ""
        Me.txtAgencyStreetAddress.Text = "HearingAgencyStreetAddress"
        Me.txtAgencyStreetAddress.Top = 4.792!
        Me.txtAgencyStreetAddress.Width = 4.75!
        '
        'txtCityStateZip
        '
        Me.txtCityStateZip.DataField = "HearingAgencyCityStateZip"
        Me.txtCityStateZip.Height = 0.1666667!
        Me.txtCityStateZip.Left = 3.166667!
        Me.txtCityStateZip.Name = "txtCityStateZip"
        Me.txtCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & 
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCityStateZip.Tag = ""
        Me.txtCityStateZip.Text = "=[HearingAgencyCityState] & "" "" & [HearingAgencyZip]"
        Me.txtCityStateZip.Top = 5.042!
        Me.txtCityStateZip.Width = 4.75!
        '
        'txtAgencyContact
        '
        Me.txtAgencyContact.DataField = "AppealsContact"
        Me.txtAgencyContact.Height = 0.1666667!
        Me.txtAgencyContact.Left = 3.166667!
        Me.txtAgencyContact.Name = "txtAgencyContact"
        Me.txtAgencyContact.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & 
            "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyContact.Tag = ""
        Me.txtAgencyContact.Text = "AppealsContact"
        Me.txtAgencyContact.Top = 5.292!
        Me.txtAgencyContact.Width = 4.75!
        '
        'Label321
        '
        Me.Label321.Height = 0.15625!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 0.0!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label321.Tag = ""
        Me.Label321.Text = "Paso 3:"
        Me.Label321.Top = 5.917!
        Me.Label321.Width = 0.5520833!
        '
        'Label322
        '
        Me.Label322.Height = 0.4791667!
        Me.Label322.HyperLink = Nothing
        Me.Label322.Left = 0.5833333!
        Me.Label322.Name = "Label322"
        Me.Label322.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label322.Tag = ""
        Me.Label322.Text = resources.GetString("Label322.Text")
        Me.Label322.Top = 5.917!
        Me.Label322.Width = 7.395833!
        '
        'Label323
        '
        Me.Label323.Height = 0.15625!
        Me.Label323.HyperLink = Nothing
        Me.Label323.Left = 0.0!
        Me.Label323.Name = "Label323"
        Me.Label323.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label323.Tag = ""
        Me.Label323.Text = "Paso 4:"
        Me.Label323.Top = 6.396!
        Me.Label323.Width = 0.5520833!
        '
        'Label324
        '
        Me.Label324.Height = 0.1666667!
        Me.Label324.HyperLink = Nothing
        Me.Label324.Left = 0.5833333!
        Me.Label324.Name = "Label324"
        Me.Label324.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label324.Tag = ""
        Me.Label324.Text = "La agencia le enviará por correo o le entregará una decisión por escrito, dentro d" & 
            "el plazo de diez (10) días calendario posteriores a la audiencia."
        Me.Label324.Top = 6.396!
        Me.Label324.Width = 7.395833!
        '
        'Label325
        '
        Me.Label325.Height = 0.1666667!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 0.0!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label325.Tag = ""
        Me.Label325.Text = "Paso 5:"
        Me.Label325.Top = 6.604333!
        Me.Label325.Width = 0.5520833!
        '
        'Label326
        '
        Me.Label326.Height = 0.7395833!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 0.5833333!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label326.Tag = ""
        Me.Label326.Text = resources.GetString("Label326.Text")
        Me.Label326.Top = 6.61475!
        Me.Label326.Width = 7.406667!
        '
        'Label327
        '
        Me.Label327.Height = 0.15625!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 0.01000023!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label327.Tag = ""
        Me.Label327.Text = "Paso 6:"
        Me.Label327.Top = 8.691!
        Me.Label327.Width = 0.5520833!
        '
        'Label328
        '
        Me.Label328.Height = 0.4166667!
        Me.Label328.HyperLink = Nothing
        Me.Label328.Left = 0.5933335!
        Me.Label328.Name = "Label328"
        Me.Label328.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label328.Tag = ""
        Me.Label328.Text = resources.GetString("Label328.Text")
        Me.Label328.Top = 8.691!
        Me.Label328.Width = 7.40625!
        '
        'Label334
        '
        Me.Label334.Height = 0.1666667!
        Me.Label334.HyperLink = Nothing
        Me.Label334.Left = 6.813!
        Me.Label334.Name = "Label334"
        Me.Label334.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label334.Tag = ""
        Me.Label334.Text = "ex."
        Me.Label334.Top = 5.573667!
        Me.Label334.Width = 0.2083333!
        '
        'Label365
        '
        Me.Label365.Height = 0.15625!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 0.04166667!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label365.Tag = ""
        Me.Label365.Text = "En esta sección, explique el motivo de desacuerdo con la resolución de la agencia." & 
            ""
        Me.Label365.Top = 0.9166667!
        Me.Label365.Width = 4.541667!
        '
        'Line310
        '
        Me.Line310.Height = 0.0!
        Me.Line310.Left = 3.125!
        Me.Line310.LineWeight = 0!
        Me.Line310.Name = "Line310"
        Me.Line310.Tag = ""
        Me.Line310.Top = 4.708667!
        Me.Line310.Width = 4.75!
        Me.Line310.X1 = 3.125!
        Me.Line310.X2 = 7.875!
        Me.Line310.Y1 = 4.708667!
        Me.Line310.Y2 = 4.708667!
        '
        'Line311
        '
        Me.Line311.Height = 0.0!
        Me.Line311.Left = 3.125!
        Me.Line311.LineWeight = 0!
        Me.Line311.Name = "Line311"
        Me.Line311.Tag = ""
        Me.Line311.Top = 4.958667!
        Me.Line311.Width = 4.75!
        Me.Line311.X1 = 3.125!
        Me.Line311.X2 = 7.875!
        Me.Line311.Y1 = 4.958667!
        Me.Line311.Y2 = 4.958667!
        '
        'Line312
        '
        Me.Line312.Height = 0.0!
        Me.Line312.Left = 3.125!
        Me.Line312.LineWeight = 0!
        Me.Line312.Name = "Line312"
        Me.Line312.Tag = ""
        Me.Line312.Top = 5.208667!
        Me.Line312.Width = 4.75!
        Me.Line312.X1 = 3.125!
        Me.Line312.X2 = 7.875!
        Me.Line312.Y1 = 5.208667!
        Me.Line312.Y2 = 5.208667!
        '
        'Line313
        '
        Me.Line313.Height = 0.0!
        Me.Line313.Left = 3.125!
        Me.Line313.LineWeight = 0!
        Me.Line313.Name = "Line313"
        Me.Line313.Tag = ""
        Me.Line313.Top = 5.458667!
        Me.Line313.Width = 4.75!
        Me.Line313.X1 = 3.125!
        Me.Line313.X2 = 7.875!
        Me.Line313.Y1 = 5.458667!
        Me.Line313.Y2 = 5.458667!
        '
        'Label380
        '
        Me.Label380.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label380.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label380.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label380.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label380.Height = 0.3333333!
        Me.Label380.HyperLink = Nothing
        Me.Label380.Left = 0.0!
        Me.Label380.Name = "Label380"
        Me.Label380.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label380.Tag = ""
        Me.Label380.Text = "  "
        Me.Label380.Top = 0.25!
        Me.Label380.Width = 4.958333!
        '
        'Label382
        '
        Me.Label382.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label382.Height = 0.3333333!
        Me.Label382.HyperLink = Nothing
        Me.Label382.Left = 4.208333!
        Me.Label382.Name = "Label382"
        Me.Label382.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label382.Tag = ""
        Me.Label382.Text = "  "
        Me.Label382.Top = 0.5833333!
        Me.Label382.Width = 2.166667!
        '
        'Label386
        '
        Me.Label386.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Height = 0.5!
        Me.Label386.HyperLink = Nothing
        Me.Label386.Left = 0.0!
        Me.Label386.Name = "Label386"
        Me.Label386.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label386.Tag = ""
        Me.Label386.Text = "  "
        Me.Label386.Top = 3.666667!
        Me.Label386.Width = 2.333333!
        '
        'Label388
        '
        Me.Label388.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Height = 0.5!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 6.416667!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label388.Tag = ""
        Me.Label388.Text = "  "
        Me.Label388.Top = 3.666667!
        Me.Label388.Width = 1.541667!
        '
        'Label413
        '
        Me.Label413.Height = 0.1666667!
        Me.Label413.HyperLink = Nothing
        Me.Label413.Left = 6.66625!
        Me.Label413.Name = "Label413"
        Me.Label413.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label413.Tag = ""
        Me.Label413.Text = "Family ID:"
        Me.Label413.Top = 9.025028!
        Me.Label413.Width = 0.625!
        '
        'Text414
        '
        Me.Text414.DataField = "FamilyID"
        Me.Text414.Height = 0.1666667!
        Me.Text414.Left = 7.311389!
    End Sub
End Class
