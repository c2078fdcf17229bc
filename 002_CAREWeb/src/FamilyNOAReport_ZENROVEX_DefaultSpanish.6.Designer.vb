Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        '
        'Text414
        '
        Me.Text414.Name = "Text414"
        Me.Text414.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text414.Tag = ""
        Me.Text414.Text = "FamilyID"
        Me.Text414.Top = 9.024333!
        Me.Text414.Width = 0.6666667!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyPhone.DataField = "AppealsContactInfo"
        Me.txtAgencyPhone.DistinctField = ""
        Me.txtAgencyPhone.Height = 0.167!
        Me.txtAgencyPhone.Left = 3.089!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-family: Arial; font-size: 8.25pt; white-space: inherit; ddo-c" &
    "har-set: 0; ddo-wrap-mode: inherit"
        Me.txtAgencyPhone.SummaryGroup = ""
        Me.txtAgencyPhone.Text = "AppealsContactPhone"
        Me.txtAgencyPhone.Top = 5.573667!
        Me.txtAgencyPhone.Width = 3.711!
        '
        'txtAgencyPhoneExt
        '
        Me.txtAgencyPhoneExt.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyPhoneExt.DataField = "AppealsContactExtension"
        Me.txtAgencyPhoneExt.DistinctField = ""
        Me.txtAgencyPhoneExt.Height = 0.1666667!
        Me.txtAgencyPhoneExt.Left = 7.021!
        Me.txtAgencyPhoneExt.Name = "txtAgencyPhoneExt"
        Me.txtAgencyPhoneExt.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: inherit; ddo-wrap-mode: inherit"
        Me.txtAgencyPhoneExt.SummaryGroup = ""
        Me.txtAgencyPhoneExt.Tag = ""
        Me.txtAgencyPhoneExt.Text = "AppealsContactExtension"
        Me.txtAgencyPhoneExt.Top = 5.573667!
        Me.txtAgencyPhoneExt.Width = 0.875!
        '
        'Label387
        '
        Me.Label387.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Height = 0.5!
        Me.Label387.HyperLink = Nothing
        Me.Label387.Left = 2.333333!
        Me.Label387.Name = "Label387"
        Me.Label387.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label387.Tag = ""
        Me.Label387.Text = "  "
        Me.Label387.Top = 3.666667!
        Me.Label387.Width = 4.083333!
        '
        'Label384
        '
        Me.Label384.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Height = 0.3333333!
        Me.Label384.HyperLink = Nothing
        Me.Label384.Left = 4.958333!
        Me.Label384.Name = "Label384"
        Me.Label384.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label384.Tag = ""
        Me.Label384.Text = "  "
        Me.Label384.Top = 0.25!
        Me.Label384.Width = 3.0!
        '
        'Shape1
        '
        Me.Shape1.Height = 1.416083!
        Me.Shape1.Left = 0.5420001!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 4.500667!
        Me.Shape1.Width = 7.416!
        '
        'Label390
        '
        Me.Label390.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Height = 0.1666667!
        Me.Label390.HyperLink = Nothing
        Me.Label390.Left = 0.5416667!
        Me.Label390.Name = "Label390"
        Me.Label390.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label390.Tag = ""
        Me.Label390.Text = "  "
        Me.Label390.Top = 4.333667!
        Me.Label390.Width = 7.416667!
        '
        'HearingAgencyStreetAddress
        '
        Me.HearingAgencyStreetAddress.CanGrow = False
        Me.HearingAgencyStreetAddress.DataField = "HearingAgencyStreetAddress_ZALDEMEX"
        Me.HearingAgencyStreetAddress.Height = 0.1839992!
        Me.HearingAgencyStreetAddress.Left = 2.302!
        Me.HearingAgencyStreetAddress.Name = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.HearingAgencyStreetAddress.Tag = ""
        Me.HearingAgencyStreetAddress.Text = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Top = 7.83!
        Me.HearingAgencyStreetAddress.Width = 3.5!
        '
        'txtHearingCityStateZipCode
        '
        Me.txtHearingCityStateZipCode.CanGrow = False
        Me.txtHearingCityStateZipCode.DataField = "HearingAgencyCityStateZip_ZALDEMEX"
        Me.txtHearingCityStateZipCode.Height = 0.1669996!
        Me.txtHearingCityStateZipCode.Left = 2.302!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.txtHearingCityStateZipCode.Top = 8.014!
        Me.txtHearingCityStateZipCode.Width = 3.5!
        '
        'txtAppealsContact
        '
        Me.txtAppealsContact.CanGrow = False
        Me.txtAppealsContact.DataField = "FormattedAppealsContact_ZALDEMEX"
        Me.txtAppealsContact.DistinctField = ""
        Me.txtAppealsContact.Height = 0.166!
        Me.txtAppealsContact.Left = 2.292!
        Me.txtAppealsContact.Name = "txtAppealsContact"
        Me.txtAppealsContact.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAppealsContact.SummaryGroup = ""
        Me.txtAppealsContact.Tag = ""
        Me.txtAppealsContact.Text = "Attn: Appeals Coordinator"
        Me.txtAppealsContact.Top = 7.664001!
        Me.txtAppealsContact.Width = 3.5!
        '
        'txtHearingPhone
        '
        Me.txtHearingPhone.CanGrow = False
        Me.txtHearingPhone.DataField = "AppealsContactPhone_ZALDEMEX"
        Me.txtHearingPhone.DistinctField = ""
        Me.txtHearingPhone.Height = 0.1809989!
        Me.txtHearingPhone.Left = 2.302!
        Me.txtHearingPhone.Name = "txtHearingPhone"
        Me.txtHearingPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtHearingPhone.SummaryGroup = ""
        Me.txtHearingPhone.Tag = ""
        Me.txtHearingPhone.Text = "AppealsContactPhone"
        Me.txtHearingPhone.Top = 8.181!
        Me.txtHearingPhone.Width = 3.5!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "StateDepartment_ZALDEMEX"
        Me.TextBox14.Height = 0.1839992!
        Me.TextBox14.Left = 2.292!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "StateDepartment"
        Me.TextBox14.Top = 7.296!
        Me.TextBox14.Width = 3.5!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "StateDepartmentDivision_ZALDEMEX"
        Me.TextBox15.Height = 0.1839992!
        Me.TextBox15.Left = 2.292!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "StateDepartmentDivision"
        Me.TextBox15.Top = 7.480001!
        Me.TextBox15.Width = 3.5!
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = False
        Me.TextBox26.DataField = "AppealsFax_ZALDEMEX"
        Me.TextBox26.DistinctField = ""
        Me.TextBox26.Height = 0.1809989!
        Me.TextBox26.Left = 2.302!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox26.SummaryGroup = ""
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "AppealsFax"
        Me.TextBox26.Top = 8.362!
        Me.TextBox26.Width = 3.5!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "AppealsEmail_ZALDEMEX"
        Me.TextBox16.DistinctField = ""
        Me.TextBox16.Height = 0.1809989!
        Me.TextBox16.Left = 2.302!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox16.SummaryGroup = ""
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "AppealsEmail"
        Me.TextBox16.Top = 8.51!
        Me.TextBox16.Width = 3.5!
        '
        'GroupFooter10
        '
        Me.GroupFooter10.Height = 0.0!
        Me.GroupFooter10.Name = "GroupFooter10"
        Me.GroupFooter10.Visible = False
        '
        'GroupHeader5
        '
        Me.GroupHeader5.BackColor = System.Drawing.Color.White
        Me.GroupHeader5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label378, Me.Label377, Me.Label230, Me.Label243, Me.Label254, Me.Label339, Me.Label341, Me.Label343, Me.Label345, Me.Label347, Me.Label352, Me.Label356, Me.Label358, Me.Label360, Me.Label362, Me.Label364, Me.CheckBox9, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19})
        Me.GroupHeader5.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader5.Height = 1.75!
        Me.GroupHeader5.KeepTogether = True
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'Label378
        '
        Me.Label378.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label378.Height = 1.75!
        Me.Label378.HyperLink = Nothing
        Me.Label378.Left = 3.916667!
        Me.Label378.Name = "Label378"
        Me.Label378.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label378.Tag = ""
        Me.Label378.Text = "  "
        Me.Label378.Top = 0!
        Me.Label378.Width = 4.083333!
        '
        'Label377
        '
        Me.Label377.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Height = 1.75!
        Me.Label377.HyperLink = Nothing
        Me.Label377.Left = 0!
        Me.Label377.Name = "Label377"
        Me.Label377.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label377.Tag = ""
        Me.Label377.Text = "  "
        Me.Label377.Top = 0!
        Me.Label377.Width = 3.916667!
        '
        'Label230
        '
        Me.Label230.Height = 0.3333333!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 0.04166667!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label230.Tag = ""
        Me.Label230.Text = "5. Normas para la elegibilidad de la familia para recibir los servicios"
        Me.Label230.Top = 0.04166667!
        Me.Label230.Width = 3.791667!
        '
        'Label243
        '
        Me.Label243.Height = 0.1979167!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 4.041667!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label243.Tag = ""
        Me.Label243.Text = "6. Normas de necesidad familiar para recibir los servicios "
        Me.Label243.Top = 0.04166667!
        Me.Label243.Width = 3.854167!
        '
        'Label254
        '
        Me.Label254.Height = 0.2916667!
        Me.Label254.HyperLink = Nothing
        Me.Label254.Left = 4.083333!
        Me.Label254.Name = "Label254"
        Me.Label254.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label254.Tag = ""
        Me.Label254.Text = "(Esta sección no se aplica a los programas de educación preescolar estatales [GPR" &
    "E])"
        Me.Label254.Top = 0.2083333!
        Me.Label254.Width = 3.46875!
        '
        'Label339
        '
        Me.Label339.Height = 0.1666667!
        Me.Label339.HyperLink = Nothing
        Me.Label339.Left = 0.2916667!
        Me.Label339.Name = "Label339"
        Me.Label339.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label339.Tag = ""
        Me.Label339.Text = "Destinatario de los servicios de protección infantil"
        Me.Label339.Top = 0.4166667!
        Me.Label339.Width = 3.25!
        '
        'Label341
        '
        Me.Label341.Height = 0.1666667!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 0.2916667!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label341.Tag = ""
        Me.Label341.Text = "Destinatario actual de la ayuda"
        Me.Label341.Top = 0.6041667!
        Me.Label341.Width = 3.25!
        '
        'Label343
        '
        Me.Label343.Height = 0.3125!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 0.2916667!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label343.Tag = ""
        Me.Label343.Text = "Niños que han sido identificados en riesgo de maltrato, abandono o explotación"
        Me.Label343.Top = 0.8125!
        Me.Label343.Width = 3.25!
        '
        'Label345
        '
        Me.Label345.Height = 0.4166667!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 0.2916667!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label345.Tag = ""
        Me.Label345.Text = "Ingresos elegibles (programa de pagos de la familia o límite de ingresos de refere" &
    "ncia para la admisión en programas de educación preescolar estatal)."
        Me.Label345.Top = 1.125!
        Me.Label345.Width = 3.197917!
        '
        'Label347
        '
        Me.Label347.Height = 0.1666667!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 0.2916667!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label347.Tag = ""
        Me.Label347.Text = "Sin hogar"
        Me.Label347.Top = 1.541667!
        Me.Label347.Width = 3.260417!
        '
        'Label352
        '
        Me.Label352.Height = 0.1666667!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 4.288889!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label352.Tag = ""
        Me.Label352.Text = "Destinatario de los servicios de protección infantil"
        Me.Label352.Top = 0.5416667!
        Me.Label352.Width = 2.916667!
        '
        'Label356
        '
        Me.Label356.Height = 0.2916667!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 4.291667!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label356.Tag = ""
        Me.Label356.Text = "Niños que han sido identificados en riesgo de maltrato, abandono o explotación"
        Me.Label356.Top = 0.7083333!
        Me.Label356.Width = 2.916667!
        '
        'Label358
        '
        Me.Label358.Height = 0.1666667!
        Me.Label358.HyperLink = Nothing
        Me.Label358.Left = 4.288889!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label358.Tag = ""
        Me.Label358.Text = "En busca de vivienda permanente"
        Me.Label358.Top = 1!
        Me.Label358.Width = 2.927083!
        '
        'Label360
        '
        Me.Label360.Height = 0.1666667!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 4.288889!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label360.Tag = ""
        Me.Label360.Text = "Participa en capacitación/educación vocacional"
        Me.Label360.Top = 1.166667!
        Me.Label360.Width = 2.927083!
        '
        'Label362
        '
        Me.Label362.Height = 0.1666667!
        Me.Label362.HyperLink = Nothing
        Me.Label362.Left = 4.288889!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label362.Tag = ""
        Me.Label362.Text = "Empleado o en busca de empleo"
        Me.Label362.Top = 1.333333!
        Me.Label362.Width = 2.927083!
        '
        'Label364
        '
        Me.Label364.Height = 0.1666667!
        Me.Label364.HyperLink = Nothing
        Me.Label364.Left = 4.288889!
        Me.Label364.Name = "Label364"
        Me.Label364.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label364.Tag = ""
        Me.Label364.Text = "Padre(s) discapacitado(s)"
        Me.Label364.Top = 1.5!
        Me.Label364.Width = 2.927083!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "EligibleCPS"
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 0.08!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = ""
        Me.CheckBox9.Top = 0.41!
        Me.CheckBox9.Width = 0.1806!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "EligibleCurrentAid"
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 0.08!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 0.59!
        Me.CheckBox10.Width = 0.1806!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "EligibleIncome"
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 0.08!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = ""
        Me.CheckBox11.Top = 1.15!
        Me.CheckBox11.Width = 0.1806!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "EligibleRisk"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0.0833!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 0.81!
        Me.CheckBox12.Width = 0.1806!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "EligibleHomeless"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.0833!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 1.53!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "NeedCPS"
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 4.0833!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 0.54!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "NeedRisk"
        Me.CheckBox15.Height = 0.1667!
        Me.CheckBox15.Left = 4.0833!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = ""
        Me.CheckBox15.Top = 0.71!
        Me.CheckBox15.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "NeedHousing"
        Me.CheckBox16.Height = 0.1667!
        Me.CheckBox16.Left = 4.0833!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = ""
        Me.CheckBox16.Top = 0.99!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "NeedTraining"
        Me.CheckBox17.Height = 0.1667!
        Me.CheckBox17.Left = 4.0833!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = ""
        Me.CheckBox17.Top = 1.17!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "NeedEmployment"
        Me.CheckBox18.Height = 0.1667!
        Me.CheckBox18.Left = 4.0833!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = ""
        Me.CheckBox18.Top = 1.33!
        Me.CheckBox18.Width = 0.1806!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "NeedIncapacitated"
        Me.CheckBox19.Height = 0.1667!
        Me.CheckBox19.Left = 4.0833!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = ""
        Me.CheckBox19.Top = 1.5!
        Me.CheckBox19.Width = 0.1806!
        '
        'GroupFooter5
        '
        Me.GroupFooter5.Height = 0.0!
        Me.GroupFooter5.Name = "GroupFooter5"
        Me.GroupFooter5.Visible = False
        '
        'FamilyNOAReport_ZENROVEX_DefaultSpanish
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_Default]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.273!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.066083!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.GroupHeader6)
        Me.Sections.Add(Me.GroupHeader7)
        Me.Sections.Add(Me.GroupHeader8)
        Me.Sections.Add(Me.GroupHeader9)
        Me.Sections.Add(Me.GroupHeader10)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter10)
        Me.Sections.Add(Me.GroupFooter9)
        Me.Sections.Add(Me.GroupFooter8)
        Me.Sections.Add(Me.GroupFooter7)
        Me.Sections.Add(Me.GroupFooter6)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label374, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label372, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label369, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrackingNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppealDate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label397, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label399, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppealDate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label402, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDateServiceAgreement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate_FeeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPScDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPVacDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHourly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPTDaily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFTDaily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtActionJustification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label411, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label280, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label285, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label322, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label323, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label325, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label326, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label334, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label386, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label413, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text414, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhoneExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HearingAgencyStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAppealsContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
