Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish

    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish))
        Me.Label206.Left = 0.04166667!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label206.Tag = ""
        Me.Label206.Text = "Padre/madre/cuidador(a) B"
        Me.Label206.Top = 3.78125!
        Me.Label206.Width = 1.208333!
        '
        'Label207
        '
        Me.Label207.Height = 0.1458333!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 3.208333!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label207.Tag = ""
        Me.Label207.Text = "Domicilio"
        Me.Label207.Top = 3.447917!
        Me.Label207.Width = 0.4583333!
        '
        'Label208
        '
        Me.Label208.Height = 0.125!
        Me.Label208.HyperLink = Nothing
        Me.Label208.Left = 3.208333!
        Me.Label208.Name = "Label208"
        Me.Label208.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label208.Tag = ""
        Me.Label208.Text = "Ciudad"
        Me.Label208.Top = 3.78125!
        Me.Label208.Width = 0.7916667!
        '
        'Label209
        '
        Me.Label209.Height = 0.1458333!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 5.416667!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label209.Tag = ""
        Me.Label209.Text = "Código postal"
        Me.Label209.Top = 3.78125!
        Me.Label209.Width = 0.6354167!
        '
        'Label210
        '
        Me.Label210.Height = 0.1458333!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 6.5!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Teléfono"
        Me.Label210.Top = 3.78125!
        Me.Label210.Width = 0.4479167!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.042!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 3.594!
        Me.txtFamilyName.Width = 2.791!
        '
        'txtSecondaryName
        '
        Me.txtSecondaryName.DataField = "SecondaryName"
        Me.txtSecondaryName.Height = 0.1666667!
        Me.txtSecondaryName.Left = 0.035!
        Me.txtSecondaryName.Name = "txtSecondaryName"
        Me.txtSecondaryName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtSecondaryName.Tag = ""
        Me.txtSecondaryName.Text = "SecondaryName"
        Me.txtSecondaryName.Top = 3.885!
        Me.txtSecondaryName.Width = 2.798!
        '
        'txtStreetAddress
        '
        Me.txtStreetAddress.DataField = "StreetAddress"
        Me.txtStreetAddress.Height = 0.1666667!
        Me.txtStreetAddress.Left = 3.25!
        Me.txtStreetAddress.Name = "txtStreetAddress"
        Me.txtStreetAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtStreetAddress.Tag = ""
        Me.txtStreetAddress.Text = "StreetAddress"
        Me.txtStreetAddress.Top = 3.59375!
        Me.txtStreetAddress.Width = 4.708333!
        '
        'txtCityState
        '
        Me.txtCityState.DataField = "CityState"
        Me.txtCityState.Height = 0.1666667!
        Me.txtCityState.Left = 3.25!
        Me.txtCityState.Name = "txtCityState"
        Me.txtCityState.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtCityState.Tag = ""
        Me.txtCityState.Text = "CityState"
        Me.txtCityState.Top = 3.90625!
        Me.txtCityState.Width = 2.166667!
        '
        'txtZipCode
        '
        Me.txtZipCode.DataField = "ZipCode"
        Me.txtZipCode.Height = 0.1459997!
        Me.txtZipCode.Left = 5.458!
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtZipCode.Tag = ""
        Me.txtZipCode.Text = "=FormatField([ZipCode],""ZipCode"")"
        Me.txtZipCode.Top = 3.906!
        Me.txtZipCode.Width = 1.041667!
        '
        'txtTelephone
        '
        Me.txtTelephone.DataField = "PrimaryHomePhone"
        Me.txtTelephone.Height = 0.1458333!
        Me.txtTelephone.Left = 6.541667!
        Me.txtTelephone.Name = "txtTelephone"
        Me.txtTelephone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtTelephone.Tag = ""
        Me.txtTelephone.Text = "=FormatField([PrimaryHomePhone],""PhoneNumber"")"
        Me.txtTelephone.Top = 3.906!
        Me.txtTelephone.Width = 1.416667!
        '
        'Label219
        '
        Me.Label219.Height = 0.1979167!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 0.04166667!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label219.Tag = ""
        Me.Label219.Text = "4. Servicios de cuidado infantil aprobados "
        Me.Label219.Top = 4.083333!
        Me.Label219.Width = 2.833333!
        '
        'Label220
        '
        Me.Label220.Height = 0.1666667!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 2.875!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label220.Tag = ""
        Me.Label220.Text = "(complete toda la información de los menores de edad aprobados para recibir los se" &
    "rvicios.)"
        Me.Label220.Top = 4.09!
        Me.Label220.Width = 5!
        '
        'Label165
        '
        Me.Label165.Height = 0.15625!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 0.2395833!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label165.Tag = ""
        Me.Label165.Text = "Servicios aprobados que comenzarán:"
        Me.Label165.Top = 1.291667!
        Me.Label165.Width = 2.052083!
        '
        'Label167
        '
        Me.Label167.Height = 0.1666667!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 0.2395833!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label167.Tag = ""
        Me.Label167.Text = "Servicios denegados"
        Me.Label167.Top = 1.5!
        Me.Label167.Width = 1.21875!
        '
        'Label171
        '
        Me.Label171.Height = 0.1666667!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 3.989583!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label171.Tag = ""
        Me.Label171.Text = "Cambio de servicio"
        Me.Label171.Top = 1.291667!
        Me.Label171.Width = 1.59375!
        '
        'Label173
        '
        Me.Label173.Height = 0.1666667!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 3.989583!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label173.Tag = ""
        Me.Label173.Text = "Finalización del servicio"
        Me.Label173.Top = 1.479167!
        Me.Label173.Width = 1.59375!
        '
        'Label175
        '
        Me.Label175.Height = 0.15625!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 3.989583!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label175.Tag = ""
        Me.Label175.Text = "Finalización del servicio por cargos adeudados"
        Me.Label175.Top = 1.666667!
        Me.Label175.Width = 2.364583!
        '
        'Label182
        '
        Me.Label182.Height = 0.3229167!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 0.2395833!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label182.Tag = ""
        Me.Label182.Text = "Aviso entregado al padre/madre/ cuidador(a)"
        Me.Label182.Top = 2.635417!
        Me.Label182.Width = 1.71875!
        '
        'Label186
        '
        Me.Label186.Height = 0.1666667!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 2.53125!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label186.Tag = ""
        Me.Label186.Text = "Primera clase"
        Me.Label186.Top = 2.84375!
        Me.Label186.Width = 1.84375!
        '
        'Label194
        '
        Me.Label194.Height = 0.15625!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 2.53125!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label194.Tag = ""
        Me.Label194.Text = "Otro:"
        Me.Label194.Top = 3.03125!
        Me.Label194.Width = 0.3020833!
        '
        'txtAppealDate1
        '
        Me.txtAppealDate1.DataField = "AppealDate1"
        Me.txtAppealDate1.Height = 0.1666667!
        Me.txtAppealDate1.Left = 2.333333!
        Me.txtAppealDate1.Name = "txtAppealDate1"
        Me.txtAppealDate1.OutputFormat = resources.GetString("txtAppealDate1.OutputFormat")
        Me.txtAppealDate1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.txtAppealDate1.Tag = ""
        Me.txtAppealDate1.Text = "AppealDate1"
        Me.txtAppealDate1.Top = 1.708333!
        Me.txtAppealDate1.Width = 1.166667!
        '
        'Label397
        '
        Me.Label397.Height = 0.15625!
        Me.Label397.HyperLink = Nothing
        Me.Label397.Left = 2.833!
        Me.Label397.Name = "Label397"
        Me.Label397.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label397.Tag = ""
        Me.Label397.Text = "Fecha"
        Me.Label397.Top = 1.855!
        Me.Label397.Width = 0.3645833!
        '
        'Label398
        '
        Me.Label398.Height = 0.1666667!
        Me.Label398.HyperLink = Nothing
        Me.Label398.Left = 0.08333334!
        Me.Label398.Name = "Label398"
        Me.Label398.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label398.Tag = ""
        Me.Label398.Text = "(Nota: las instrucciones para la apelación se encuentran en el reverso.)"
        Me.Label398.Top = 2.125!
        Me.Label398.Width = 3.666667!
        '
        'Label399
        '
        Me.Label399.Height = 0.15625!
        Me.Label399.HyperLink = Nothing
        Me.Label399.Left = 3.833333!
        Me.Label399.Name = "Label399"
        Me.Label399.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label399.Tag = ""
        Me.Label399.Text = "Si realiza una apelación, debe presentarla antes del: "
        Me.Label399.Top = 2.125!
        Me.Label399.Width = 2.677083!
        '
        'txtAppealDate2
        '
        Me.txtAppealDate2.DataField = "AppealDate2"
        Me.txtAppealDate2.Height = 0.1666667!
        Me.txtAppealDate2.Left = 6.51!
        Me.txtAppealDate2.Name = "txtAppealDate2"
        Me.txtAppealDate2.OutputFormat = resources.GetString("txtAppealDate2.OutputFormat")
        Me.txtAppealDate2.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.txtAppealDate2.Tag = ""
        Me.txtAppealDate2.Text = "AppealDate2"
        Me.txtAppealDate2.Top = 2.115!
        Me.txtAppealDate2.Width = 1.322917!
        '
        'Line401
        '
        Me.Line401.Height = 0!
        Me.Line401.Left = 6.458!
        Me.Line401.LineWeight = 0!
        Me.Line401.Name = "Line401"
        Me.Line401.Tag = ""
        Me.Line401.Top = 2.271!
        Me.Line401.Width = 1.375!
        Me.Line401.X1 = 6.458!
        Me.Line401.X2 = 7.833!
        Me.Line401.Y1 = 2.271!
        Me.Line401.Y2 = 2.271!
        '
        'Label402
        '
        Me.Label402.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label402.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label402.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label402.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label402.Height = 0.25!
        Me.Label402.HyperLink = Nothing
        Me.Label402.Left = 0!
        Me.Label402.Name = "Label402"
        Me.Label402.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label402.Tag = ""
        Me.Label402.Text = "  "
        Me.Label402.Top = 0.8333333!
        Me.Label402.Width = 8.0!
        '
        'Line403
        '
        Me.Line403.Height = 0!
        Me.Line403.Left = 2.333!
        Me.Line403.LineWeight = 0!
        Me.Line403.Name = "Line403"
        Me.Line403.Tag = ""
        Me.Line403.Top = 1.865!
        Me.Line403.Width = 1.166667!
        Me.Line403.X1 = 2.333!
        Me.Line403.X2 = 3.499667!
        Me.Line403.Y1 = 1.865!
        Me.Line403.Y2 = 1.865!
        '
        'Line404
        '
        Me.Line404.Height = 0.833333!
        Me.Line404.Left = 8.0!
        Me.Line404.LineWeight = 0!
        Me.Line404.Name = "Line404"
        Me.Line404.Tag = ""
        Me.Line404.Top = 2.416667!
        Me.Line404.Width = 0!
        Me.Line404.X1 = 8.0!
        Me.Line404.X2 = 8.0!
        Me.Line404.Y1 = 2.416667!
        Me.Line404.Y2 = 3.25!
        '
        'Box407
        '
        Me.Box407.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box407.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box407.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box407.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box407.Height = 0.1979167!
        Me.Box407.Left = 0!
        Me.Box407.Name = "Box407"
        Me.Box407.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box407.Tag = ""
        Me.Box407.Top = 2.416667!
        Me.Box407.Width = 4.583333!
        '
        'Line408
        '
        Me.Line408.Height = 0!
        Me.Line408.Left = 4.59375!
        Me.Line408.LineWeight = 0!
        Me.Line408.Name = "Line408"
        Me.Line408.Tag = ""
        Me.Line408.Top = 2.822917!
        Me.Line408.Width = 3.40625!
        Me.Line408.X1 = 4.59375!
        Me.Line408.X2 = 8.0!
        Me.Line408.Y1 = 2.822917!
        Me.Line408.Y2 = 2.822917!
        '
        'Line409
        '
        Me.Line409.Height = 0!
        Me.Line409.Left = 2.833333!
        Me.Line409.LineWeight = 0!
        Me.Line409.Name = "Line409"
        Me.Line409.Tag = ""
        Me.Line409.Top = 3.197917!
        Me.Line409.Width = 1.510417!
        Me.Line409.X1 = 2.833333!
        Me.Line409.X2 = 4.34375!
        Me.Line409.Y1 = 3.197917!
        Me.Line409.Y2 = 3.197917!
        '
        'txtEffectiveDateServiceAgreement
        '
        Me.txtEffectiveDateServiceAgreement.DataField = "CertStartDate"
        Me.txtEffectiveDateServiceAgreement.Height = 0.1666667!
        Me.txtEffectiveDateServiceAgreement.Left = 2.333333!
        Me.txtEffectiveDateServiceAgreement.Name = "txtEffectiveDateServiceAgreement"
        Me.txtEffectiveDateServiceAgreement.OutputFormat = resources.GetString("txtEffectiveDateServiceAgreement.OutputFormat")
        Me.txtEffectiveDateServiceAgreement.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.txtEffectiveDateServiceAgreement.Tag = ""
        Me.txtEffectiveDateServiceAgreement.Text = "CertStartDate"
        Me.txtEffectiveDateServiceAgreement.Top = 1.291667!
        Me.txtEffectiveDateServiceAgreement.Width = 1.166667!
        '
        'Line163
        '
        Me.Line163.Height = 0!
        Me.Line163.Left = 2.333!
        Me.Line163.LineWeight = 0!
        Me.Line163.Name = "Line163"
        Me.Line163.Tag = ""
        Me.Line163.Top = 1.438!
        Me.Line163.Width = 1.166667!
        Me.Line163.X1 = 2.333!
        Me.Line163.X2 = 3.499667!
        Me.Line163.Y1 = 1.438!
        Me.Line163.Y2 = 1.438!
        '
        'Label431
        '
        Me.Label431.Height = 0.15625!
        Me.Label431.HyperLink = Nothing
        Me.Label431.Left = 2.833!
        Me.Label431.Name = "Label431"
        Me.Label431.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label431.Tag = ""
        Me.Label431.Text = "Fecha"
        Me.Label431.Top = 1.438!
        Me.Label431.Width = 0.3645833!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "InitialApproval"
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 0.083!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 1.292!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "Denied"
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 0.083!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 1.5!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "Change"
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 3.8333!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 1.292!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "Terminated"
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 3.8333!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 1.479!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "DelinquentFee"
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 3.8333!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 1.667!
        Me.CheckBox5.Width = 0.1806!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "Given"
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 0.0833!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 2.635!
        Me.CheckBox6.Width = 0.1806!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "Mailed"
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 2.375!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 2.844!
        Me.CheckBox7.Width = 0.1806!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "OtherDistribution"
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 2.375!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 3.031!
        Me.CheckBox8.Width = 0.1806!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 5.707667!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.096!
        Me.Line1.Width = 1.375!
        Me.Line1.X1 = 5.707667!
        Me.Line1.X2 = 7.082667!
        Me.Line1.Y1 = 2.096!
        Me.Line1.Y2 = 2.096!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BackColor = System.Drawing.Color.White
        Me.GroupHeader2.CanShrink = True
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subChildrenScheduleSpanish})
        Me.GroupHeader2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader2.Height = 1.375!
        Me.GroupHeader2.KeepTogether = True
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'subChildrenScheduleSpanish
        '
        Me.subChildrenScheduleSpanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subChildrenScheduleSpanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subChildrenScheduleSpanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subChildrenScheduleSpanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subChildrenScheduleSpanish.CloseBorder = False
        Me.subChildrenScheduleSpanish.Height = 1.375!
        Me.subChildrenScheduleSpanish.Left = 0!
        Me.subChildrenScheduleSpanish.Name = "subChildrenScheduleSpanish"
        Me.subChildrenScheduleSpanish.Report = Nothing
        Me.subChildrenScheduleSpanish.ReportName = "FamilyNOAReport_ZENROVEX_DefaultSpanish_ChildrenSchedule"
        Me.subChildrenScheduleSpanish.Top = 0!
        Me.subChildrenScheduleSpanish.Width = 8.0!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Visible = False
        '
        'GroupHeader3
        '
        Me.GroupHeader3.BackColor = System.Drawing.Color.White
        Me.GroupHeader3.CanShrink = True
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label150, Me.txtHoursText})
        Me.GroupHeader3.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader3.Height = 0.4165834!
        Me.GroupHeader3.KeepTogether = True
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'Label150
        '
        Me.Label150.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label150.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Height = 0.406!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 0!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label150.Tag = ""
        Me.Label150.Text = "Hours" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Memo:"
        Me.Label150.Top = 0!
        Me.Label150.Width = 0.5!
        '
        'txtHoursText
        '
        Me.txtHoursText.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHoursText.DataField = "HoursText"
        Me.txtHoursText.Height = 0.406!
        Me.txtHoursText.Left = 0.5!
        Me.txtHoursText.Name = "txtHoursText"
        Me.txtHoursText.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHoursText.Tag = ""
        Me.txtHoursText.Text = "HoursText"
        Me.txtHoursText.Top = 0!
        Me.txtHoursText.Width = 7.5!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0!
        Me.GroupFooter3.Name = "GroupFooter3"
        Me.GroupFooter3.Visible = False
        '
        'GroupHeader4
        '
        Me.GroupHeader4.BackColor = System.Drawing.Color.White
        Me.GroupHeader4.CanGrow = False
        Me.GroupHeader4.CanShrink = True
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label415, Me.txtFamilyID_FeeHeader, Me.txtEffectiveDate_FeeHeader, Me.txtPScDay, Me.txtPVacDay, Me.lblFamilyFee, Me.lblHourly, Me.lblPTDaily, Me.lblFTDaily, Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection})
        Me.GroupHeader4.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader4.Height = 0.6416667!
        Me.GroupHeader4.KeepTogether = True
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'Label415
        '
        Me.Label415.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label415.Height = 0.261!
        Me.Label415.HyperLink = Nothing
        Me.Label415.Left = 0!
        Me.Label415.Name = "Label415"
        Me.Label415.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label415.Tag = ""
        Me.Label415.Text = "  "
        Me.Label415.Top = 0!
        Me.Label415.Width = 8.0!
        '
        'txtFamilyID_FeeHeader
        '
        Me.txtFamilyID_FeeHeader.DataField = "FamilyID"
        Me.txtFamilyID_FeeHeader.Height = 0.1666667!
        Me.txtFamilyID_FeeHeader.Left = 0!
        Me.txtFamilyID_FeeHeader.Name = "txtFamilyID_FeeHeader"
        Me.txtFamilyID_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtFamilyID_FeeHeader.Tag = ""
        Me.txtFamilyID_FeeHeader.Text = "FamilyID"
        Me.txtFamilyID_FeeHeader.Top = 0!
        Me.txtFamilyID_FeeHeader.Visible = False
        Me.txtFamilyID_FeeHeader.Width = 0.375!
        '
        'txtEffectiveDate_FeeHeader
        '
        Me.txtEffectiveDate_FeeHeader.DataField = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Height = 0.1666667!
        Me.txtEffectiveDate_FeeHeader.Left = 0.4583333!
        Me.txtEffectiveDate_FeeHeader.Name = "txtEffectiveDate_FeeHeader"
        Me.txtEffectiveDate_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtEffectiveDate_FeeHeader.Tag = ""
        Me.txtEffectiveDate_FeeHeader.Text = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Top = 0!
        Me.txtEffectiveDate_FeeHeader.Visible = False
        Me.txtEffectiveDate_FeeHeader.Width = 0.375!
        '
        'txtPScDay
        '
        Me.txtPScDay.DataField = "PartTimeFee"
        Me.txtPScDay.Height = 0.1666667!
        Me.txtPScDay.Left = 3.0!
        Me.txtPScDay.Name = "txtPScDay"
        Me.txtPScDay.OutputFormat = resources.GetString("txtPScDay.OutputFormat")
        Me.txtPScDay.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtPScDay.Tag = ""
        Me.txtPScDay.Text = "PartTimeFee"
        Me.txtPScDay.Top = 0.04166667!
        Me.txtPScDay.Width = 0.7016675!
        '
        'txtPVacDay
        '
        Me.txtPVacDay.DataField = "FullTimeFee"
        Me.txtPVacDay.Height = 0.1666667!
        Me.txtPVacDay.Left = 5.08!
        Me.txtPVacDay.Name = "txtPVacDay"
        Me.txtPVacDay.OutputFormat = resources.GetString("txtPVacDay.OutputFormat")
        Me.txtPVacDay.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtPVacDay.Tag = ""
        Me.txtPVacDay.Text = "FullTimeFee"
        Me.txtPVacDay.Top = 0.042!
        Me.txtPVacDay.Width = 1.302!
        '
        'lblFamilyFee
        '
        Me.lblFamilyFee.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFamilyFee.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFamilyFee.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFamilyFee.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFamilyFee.Height = 0.15625!
        Me.lblFamilyFee.HyperLink = Nothing
        Me.lblFamilyFee.Left = 0.24!
        Me.lblFamilyFee.Name = "lblFamilyFee"
        Me.lblFamilyFee.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFamilyFee.Tag = ""
        Me.lblFamilyFee.Text = "Cargo familiar"
        Me.lblFamilyFee.Top = 0.052!
        Me.lblFamilyFee.Width = 0.8125!
        '
        'lblHourly
        '
        Me.lblHourly.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHourly.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHourly.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHourly.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHourly.DataField = "FeeRateTypeSpanish"
        Me.lblHourly.Height = 0.15625!
        Me.lblHourly.HyperLink = Nothing
        Me.lblHourly.Left = 1.094!
        Me.lblHourly.Name = "lblHourly"
        Me.lblHourly.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblHourly.Tag = ""
        Me.lblHourly.Text = "FeeRateType"
        Me.lblHourly.Top = 0.05166667!
        Me.lblHourly.Width = 0.708!
        '
        'lblPTDaily
        '
        Me.lblPTDaily.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPTDaily.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPTDaily.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPTDaily.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPTDaily.Height = 0.15625!
        Me.lblPTDaily.HyperLink = Nothing
        Me.lblPTDaily.Left = 1.833333!
        Me.lblPTDaily.Name = "lblPTDaily"
        Me.lblPTDaily.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblPTDaily.Tag = ""
        Me.lblPTDaily.Text = "Cargo tiempo parcial:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblPTDaily.Top = 0.04166667!
        Me.lblPTDaily.Width = 1.145833!
        '
        'lblFTDaily
        '
        Me.lblFTDaily.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFTDaily.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFTDaily.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFTDaily.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFTDaily.Height = 0.1666667!
        Me.lblFTDaily.HyperLink = Nothing
        Me.lblFTDaily.Left = 3.738!
        Me.lblFTDaily.Name = "lblFTDaily"
        Me.lblFTDaily.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFTDaily.Tag = ""
        Me.lblFTDaily.Text = "Cargo tiempo completo:"
        Me.lblFTDaily.Top = 0.042!
        Me.lblFTDaily.Width = 1.292!
        '
        'rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection
        '
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.CloseBorder = False
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Height = 0.3419999!
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Left = 0!
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Name = "rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection"
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report = Nothing
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.ReportName = "FamilyNOAReport_ZENROVEX_FamilyFeeProjection"
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Top = 0.261!
        Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Width = 8.0!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0!
        Me.GroupFooter4.Name = "GroupFooter4"
        Me.GroupFooter4.Visible = False
        '
        'GroupHeader6
        '
        Me.GroupHeader6.BackColor = System.Drawing.Color.White
        Me.GroupHeader6.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtReason, Me.Label227})
        Me.GroupHeader6.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader6.Height = 0.46875!
        Me.GroupHeader6.KeepTogether = True
        Me.GroupHeader6.Name = "GroupHeader6"
        '
        'txtReason
        '
        Me.txtReason.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtReason.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtReason.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtReason.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtReason.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReason.DataField = "NOAText"
        Me.txtReason.Height = 0.4583333!
        Me.txtReason.Left = 0!
        Me.txtReason.Name = "txtReason"
        Me.txtReason.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; vertical-align: bottom; white-space: inherit"
        Me.txtReason.Tag = "Source=NOAText"
        Me.txtReason.Text = "=""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """ & [NOAText]"
        Me.txtReason.Top = 0!
        Me.txtReason.Width = 8.0!
        '
        'Label227
        '
        Me.Label227.Height = 0.2083333!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 0!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label227.Tag = ""
        Me.Label227.Text = "7. Motivo de la resolución: Describa los motivos específicos por los cuales se neg" &
    "aron, modificaron o finalizaron los servicios."
        Me.Label227.Top = 0.01!
        Me.Label227.Width = 7.78125!
        '
        'GroupFooter6
        '
        Me.GroupFooter6.Height = 0!
        Me.GroupFooter6.Name = "GroupFooter6"
        Me.GroupFooter6.Visible = False
        '
        'GroupHeader7
        '
        Me.GroupHeader7.BackColor = System.Drawing.Color.White
        Me.GroupHeader7.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text367, Me.Label368, Me.txtActionJustification})
        Me.GroupHeader7.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader7.Height = 0.4554166!
        Me.GroupHeader7.KeepTogether = True
        Me.GroupHeader7.Name = "GroupHeader7"
        '
        'Text367
        '
        Me.Text367.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text367.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text367.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text367.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    End Sub

End Class
