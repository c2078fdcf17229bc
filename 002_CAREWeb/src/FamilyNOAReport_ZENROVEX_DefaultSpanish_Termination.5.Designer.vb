Partial Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination))
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange({Me.Label620, Me.Label631, Me.Label230, Me.Label616, Me.Label339, Me.Label341, Me.Label345, Me.Label347, Me.Label352, Me.Label356, Me.Label358, Me.Label360, Me.Label362, Me.Label443, Me.Label617, Me.Label618, Me.Label619, Me.Label621, Me.Label622, Me.Label623, Me.Label624, Me.Label625, Me.Text627, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9, Me.CheckBox13, Me.CheckBox14, Me.CheckBox17, Me.CheckBox16, Me.CheckBox11, Me.CheckBox10, Me.CheckBox1})
        Me.GroupHeader2.Height = 2.864583!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label620
        '
        Me.Label620.Height = 0.1458333!
        Me.Label620.HyperLink = Nothing
        Me.Label620.Left = 5.677083!
        Me.Label620.Name = "Label620"
        Me.Label620.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label620.Tag = ""
        Me.Label620.Text = "            Tipo de programa                   "
        Me.Label620.Top = 1.458333!
        Me.Label620.Width = 1.625!
        '
        'Label631
        '
        Me.Label631.Height = 0.2083333!
        Me.Label631.HyperLink = Nothing
        Me.Label631.Left = 3.958333!
        Me.Label631.Name = "Label631"
        Me.Label631.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label631.Tag = ""
        Me.Label631.Text = "por edad del programa ______________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label631.Top = 1.291667!
        Me.Label631.Width = 3.895833!
        '
        'Label230
        '
        Me.Label230.Height = 0.2291667!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 0.04166668!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label230.Tag = ""
        Me.Label230.Text = "4. RAZÓN DE LA RESOLUCIÓN. "
        Me.Label230.Top = 0.04166668!
        Me.Label230.Width = 2.614583!
        '
        'Label616
        '
        Me.Label616.Height = 0.2083333!
        Me.Label616.HyperLink = Nothing
        Me.Label616.Left = 2.65625!
        Me.Label616.Name = "Label616"
        Me.Label616.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label616.Tag = ""
        Me.Label616.Text = "Sus servicios se cancelarán debido a:"
        Me.Label616.Top = 0.05208333!
        Me.Label616.Width = 3.041667!
        '
        'Label339
        '
        Me.Label339.Height = 0.1875!
        Me.Label339.HyperLink = Nothing
        Me.Label339.Left = 0.2708333!
        Me.Label339.Name = "Label339"
        Me.Label339.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label339.Tag = ""
        Me.Label339.Text = "No informó cambios en sus circunstancias familiares"
        Me.Label339.Top = 1.979167!
        Me.Label339.Width = 3.34375!
        '
        'Label341
        '
        Me.Label341.Height = 0.5104167!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 0.2708333!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label341.Tag = ""
        Me.Label341.Text = "Usted no es elegible debido a que no ha entregado todos los documentos requeridos" &
    " para establecer su elegibilidad "
        Me.Label341.Top = 0.2708333!
        Me.Label341.Width = 3.291667!
        '
        'Label345
        '
        Me.Label345.Height = 0.375!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 0.2708333!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label345.Tag = ""
        Me.Label345.Text = "No ha entregado todos los documentos requeridos para establecer su necesidad "
        Me.Label345.Top = 1.052083!
        Me.Label345.Width = 3.416667!
        '
        'Label347
        '
        Me.Label347.Height = 0.1875!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 0.2708333!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label347.Tag = ""
        Me.Label347.Text = "No entregó la documentación requerida "
        Me.Label347.Top = 1.604167!
        Me.Label347.Width = 2.864583!
        '
        'Label352
        '
        Me.Label352.Height = 0.1875!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 3.989583!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label352.Tag = ""
        Me.Label352.Text = "No cumplió con los requisitos de recertificación"
        Me.Label352.Top = 0.2708333!
        Me.Label352.Width = 3.333333!
        '
        'Label356
        '
        Me.Label356.Height = 0.2291667!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 3.989583!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label356.Tag = ""
        Me.Label356.Text = "Su hijo o hijos no cumplen ya con los requisitos de elegibilidad "
        Me.Label356.Top = 1.0625!
        Me.Label356.Width = 3.895833!
        '
        'Label358
        '
        Me.Label358.Height = 0.28125!
        Me.Label358.HyperLink = Nothing
        Me.Label358.Left = 3.989583!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label358.Tag = ""
        Me.Label358.Text = "Otra (que se explica abajo)   "
        Me.Label358.Top = 2.38375!
        Me.Label358.Width = 2.739583!
        '
        'Label360
        '
        Me.Label360.Height = 0.1875!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 4.010417!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label360.Tag = ""
        Me.Label360.Text = "No cumplió con las políticas escritas del contratista "
        Me.Label360.Top = 1.604167!
        Me.Label360.Width = 3.208333!
        '
        'Label362
        '
        Me.Label362.Height = 0.1875!
        Me.Label362.HyperLink = Nothing
        Me.Label362.Left = 3.989583!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label362.Tag = ""
        Me.Label362.Text = "La agencia no pudo verificar su elegibilidad o necesidad"
        Me.Label362.Top = 1.989167!
        Me.Label362.Width = 3.812418!
        '
        'Label443
        '
        Me.Label443.Height = 0.370139!
        Me.Label443.HyperLink = Nothing
        Me.Label443.Left = 0.2715278!
        Me.Label443.Name = "Label443"
        Me.Label443.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label443.Tag = ""
        Me.Label443.Text = "No cumplió con las políticas de cuotas atrasadas o planes de pago del contratista " &
    ""
        Me.Label443.Top = 2.34375!
        Me.Label443.Width = 3.375!
        '
        'Label617
        '
        Me.Label617.Height = 0.2604167!
        Me.Label617.HyperLink = Nothing
        Me.Label617.Left = 0.2708333!
        Me.Label617.Name = "Label617"
        Me.Label617.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label617.Tag = ""
        Me.Label617.Text = "(Código de Educación [EC], artículo 8263(a)(1) ; Código de Reglamentos de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "California [CCR], título 5, artículos 18084-18092, 18100)"
        Me.Label617.Top = 0.75!
        Me.Label617.Width = 3.458333!
        '
        'Label618
        '
        Me.Label618.Height = 0.1458333!
        Me.Label618.HyperLink = Nothing
        Me.Label618.Left = 3.989583!
        Me.Label618.Name = "Label618"
        Me.Label618.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label618.Tag = ""
        Me.Label618.Text = "(CCR, título 5, artículo 18103)"
        Me.Label618.Top = 0.46875!
        Me.Label618.Width = 2.916667!
        '
        'Label619
        '
        Me.Label619.Height = 0.1458333!
        Me.Label619.HyperLink = Nothing
        Me.Label619.Left = 0.2708333!
        Me.Label619.Name = "Label619"
        Me.Label619.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label619.Tag = ""
        Me.Label619.Text = "(EC, artículos 8263(a)(2); CCR, título 5, artículos 18084-18092, 18100)"
        Me.Label619.Top = 1.416667!
        Me.Label619.Width = 3.416667!
        '
        'Label621
        '
        Me.Label621.Height = 0.1458333!
        Me.Label621.HyperLink = Nothing
        Me.Label621.Left = 0.2708333!
        Me.Label621.Name = "Label621"
        Me.Label621.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label621.Tag = ""
        Me.Label621.Text = " (CCR, título 5,  artículos 18084-18092, 18100)"
        Me.Label621.Top = 1.791667!
        Me.Label621.Width = 3.083333!
        '
        'Label622
        '
        Me.Label622.Height = 0.1458333!
        Me.Label622.HyperLink = Nothing
        Me.Label622.Left = 0.2708333!
        Me.Label622.Name = "Label622"
        Me.Label622.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label622.Tag = ""
        Me.Label622.Text = "(CCR, título 5, artículo 18102)"
        Me.Label622.Top = 2.167361!
        Me.Label622.Width = 3.083333!
        '
        'Label623
        '
        Me.Label623.Height = 0.1458333!
        Me.Label623.HyperLink = Nothing
        Me.Label623.Left = 0.2708333!
        Me.Label623.Name = "Label623"
        Me.Label623.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label623.Tag = ""
        Me.Label623.Text = " (CCR, título 5, artículos 18105, 18109, 18114-18116)"
        Me.Label623.Top = 2.71875!
        Me.Label623.Width = 3.083333!
        '
        'Label624
        '
        Me.Label624.Height = 0.1458333!
        Me.Label624.HyperLink = Nothing
        Me.Label624.Left = 3.989583!
        Me.Label624.Name = "Label624"
        Me.Label624.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label624.Tag = ""
        Me.Label624.Text = "(CCR, título 5, artículos 18084-18092, 18100)"
        Me.Label624.Top = 2.177361!
        Me.Label624.Width = 3.083333!
        '
        'Label625
        '
        Me.Label625.Height = 0.1458333!
        Me.Label625.HyperLink = Nothing
        Me.Label625.Left = 4.020833!
        Me.Label625.Name = "Label625"
        Me.Label625.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label625.Tag = ""
        Me.Label625.Text = "(CCR, título 5, artículos 18105, 18221, 18222)      "
        Me.Label625.Top = 1.791667!
        Me.Label625.Width = 3.083333!
        '
        'Text627
        '
        Me.Text627.CanGrow = False
        Me.Text627.DataField = "Programs"
        Me.Text627.Height = 0.16!
        Me.Text627.Left = 5.396!
        Me.Text627.Name = "Text627"
        Me.Text627.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text627.Tag = ""
        Me.Text627.Text = "Programs"
        Me.Text627.Top = 1.281!
        Me.Text627.Width = 2.135417!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "NotEligibleEligibilityDocumentsNotProvided"
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 0.071!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox1"
        Me.CheckBox7.Top = 0.256!
        Me.CheckBox7.Width = 0.1806!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "NotEligibleNeedStatusDocumentsNotProvided"
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 0.071!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox1"
        Me.CheckBox8.Top = 1.072!
        Me.CheckBox8.Width = 0.1806!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "NotEligibleNotDocumentsProvided"
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 0.07!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox1"
        Me.CheckBox9.Top = 1.623!
        Me.CheckBox9.Width = 0.1806!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "NotEligibleFailedComplyingContractorDelinquentFee"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.07!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = "CheckBox1"
        Me.CheckBox13.Top = 2.372!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "NotEligibleFailedReportingFamilyCircumstances"
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 0.07!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = "CheckBox1"
        Me.CheckBox14.Top = 1.989!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "NotEligibleEligibilityNeedStatusNotVerified"
        Me.CheckBox17.Height = 0.1667!
        Me.CheckBox17.Left = 3.788!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = "CheckBox1"
        Me.CheckBox17.Top = 2.001!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "NotEligibleFailedComplyingContractorWrittenPolicies"
        Me.CheckBox16.Height = 0.1667!
        Me.CheckBox16.Left = 3.788!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = "CheckBox1"
        Me.CheckBox16.Top = 1.611!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "NotEligibleAge"
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 3.788!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = "CheckBox1"
        Me.CheckBox11.Top = 1.076!
        Me.CheckBox11.Width = 0.1806!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "NotEligibleFailedComplyingRecertificationRequirements"
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 3.788!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox1"
        Me.CheckBox10.Top = 0.287!
        Me.CheckBox10.Width = 0.1806!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "NotEligibleOther"
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 3.783!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 2.402!
        Me.CheckBox1.Width = 0.1806!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange({Me.Label227, Me.NOAText})
        Me.GroupHeader3.Height = 0.5033332!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'Label227
        '
        Me.Label227.Height = 0.1979167!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 0.04166668!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label227.Tag = ""
        Me.Label227.Text = "5. POR QUÉ SE CANCELARÁ EL CUIDADO INFANTIL QUE RECIBE: "
        Me.Label227.Top = 0.02083333!
        Me.Label227.Width = 5.416667!
        '
        'NOAText
        '
        Me.NOAText.CanGrow = False
        Me.NOAText.DataField = "NOAText"
        Me.NOAText.Height = 0.2798611!
        Me.NOAText.Left = 0.04166668!
        Me.NOAText.Name = "NOAText"
        Me.NOAText.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.NOAText.Tag = ""
        Me.NOAText.Text = "NOAText"
        Me.NOAText.Top = 0.1979167!
        Me.NOAText.Width = 7.958333!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange({Me.Label590, Me.Line591, Me.Line592, Me.Line593, Me.Label594, Me.Text595, Me.Label596, Me.Label597, Me.Text598, Me.Label599, Me.Label601, Me.Label603, Me.Label605, Me.Label607, Me.Label608, Me.Label609, Me.Line610, Me.Line611, Me.Label702, Me.Line703, Me.GivenDate, Me.MailedDate, Me.chckMail, Me.CheckBox21})
        Me.GroupHeader4.Height = 0.9166667!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'Label590
        '
        Me.Label590.Height = 0.2083333!
        Me.Label590.HyperLink = Nothing
        Me.Label590.Left = 0!
        Me.Label590.Name = "Label590"
        Me.Label590.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label590.Tag = ""
        Me.Label590.Text = "6. EXPEDICIÓN DE AVISO:"
        Me.Label590.Top = 0!
        Me.Label590.Width = 2.833333!
        '
        'Line591
        '
        Me.Line591.Height = 0.0!
        Me.Line591.Left = 0.125!
        Me.Line591.LineWeight = 0.0!
        Me.Line591.Name = "Line591"
        Me.Line591.Tag = ""
        Me.Line591.Top = 0.5625!
        Me.Line591.Width = 1.036806!
        Me.Line591.X1 = 0.125!
        Me.Line591.X2 = 1.161806!
        Me.Line591.Y1 = 0.5625!
        Me.Line591.Y2 = 0.5625!
        '
        'Line592
        '
        Me.Line592.Height = 0.0!
        Me.Line592.Left = 1.65625!
        Me.Line592.LineWeight = 0.0!
        Me.Line592.Name = "Line592"
        Me.Line592.Tag = ""
        Me.Line592.Top = 0.375!
        Me.Line592.Width = 0.75!
        Me.Line592.X1 = 1.65625!
        Me.Line592.X2 = 2.40625!
        Me.Line592.Y1 = 0.375!
        Me.Line592.Y2 = 0.375!
        '
        'Line593
        '
        Me.Line593.Height = 0.0!
        Me.Line593.Left = 3.21875!
        Me.Line593.LineWeight = 0.0!
        Me.Line593.Name = "Line593"
        Me.Line593.Tag = ""
        Me.Line593.Top = 0.5618055!
        Me.Line593.Width = 1.429861!
        Me.Line593.X1 = 3.21875!
        Me.Line593.X2 = 4.648611!
        Me.Line593.Y1 = 0.5618055!
        Me.Line593.Y2 = 0.5618055!
        '
        'Label594
        '
        Me.Label594.Height = 0.1666667!
        Me.Label594.HyperLink = Nothing
        Me.Label594.Left = 6.583333!
        Me.Label594.Name = "Label594"
        Me.Label594.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label594.Tag = ""
        Me.Label594.Text = "Family ID:"
        Me.Label594.Top = 0.75!
        Me.Label594.Width = 0.59375!
        '
        'Text595
        '
        Me.Text595.DataField = "FamilyID"
        Me.Text595.Height = 0.1666667!
        Me.Text595.Left = 7.1875!
        Me.Text595.Name = "Text595"
        Me.Text595.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text595.Tag = ""
        Me.Text595.Text = "FamilyID"
        Me.Text595.Top = 0.75!
        Me.Text595.Width = 0.7083333!
        '
        'Label596
        '
        Me.Label596.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label596.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label596.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label596.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label596.Height = 0.5597221!
        Me.Label596.HyperLink = Nothing
        Me.Label596.Left = 3.083!
        Me.Label596.Name = "Label596"
        Me.Label596.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label596.Tag = ""
        Me.Label596.Text = "  "
        Me.Label596.Top = 0.1770833!
        Me.Label596.Width = 4.750333!
        '
        'Label597
        '
        Me.Label597.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label597.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label597.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label597.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label597.Height = 0.5597221!
        Me.Label597.HyperLink = Nothing
        Me.Label597.Left = 0!
        Me.Label597.Name = "Label597"
        Me.Label597.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label597.Tag = ""
        Me.Label597.Text = "  "
        Me.Label597.Top = 0.1770833!
        Me.Label597.Width = 3.083!
        '
        'Text598
        '
        Me.Text598.CanGrow = False
        Me.Text598.DataField = "TrackingNumber"
        Me.Text598.Height = 0.1456666!
        Me.Text598.Left = 3.219!
        Me.Text598.Name = "Text598"
        Me.Text598.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text598.Tag = ""
        Me.Text598.Text = "TrackingNumber"
        Me.Text598.Top = 0.396!
        Me.Text598.Width = 1.375!
        '
        'Label599
        '
        Me.Label599.Height = 0.1458333!
        Me.Label599.HyperLink = Nothing
        Me.Label599.Left = 0.115!
        Me.Label599.Name = "Label599"
        Me.Label599.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label599.Tag = ""
        Me.Label599.Text = "Iniciales del padre/madre     "
        Me.Label599.Top = 0.573!
        Me.Label599.Width = 1.260417!
        '
        'Label601
        '
        Me.Label601.Height = 0.1458333!
        Me.Label601.HyperLink = Nothing
        Me.Label601.Left = 3.229167!
        Me.Label601.Name = "Label601"
        Me.Label601.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label601.Tag = ""
        Me.Label601.Text = "No. de rastreo (si fuera aplicable)           "
        Me.Label601.Top = 0.5729167!
        Me.Label601.Width = 1.53125!
        '
        'Label603
        '
        Me.Label603.Height = 0.15625!
        Me.Label603.HyperLink = Nothing
        Me.Label603.Left = 0.2395833!
        Me.Label603.Name = "Label603"
        Me.Label603.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label603.Tag = ""
        Me.Label603.Text = "Se entregó al padre/madre: "
        Me.Label603.Top = 0.2083333!
        Me.Label603.Width = 1.447917!
        '
        'Label605
        '
        Me.Label605.Height = 0.15625!
        Me.Label605.HyperLink = Nothing
        Me.Label605.Left = 3.364583!
        Me.Label605.Name = "Label605"
        Me.Label605.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label605.Tag = ""
        Me.Label605.Text = "Se envió por correo al padre/madre : "
        Me.Label605.Top = 0.2083333!
        Me.Label605.Width = 1.90625!
        '
        'Label607
        '
        Me.Label607.Height = 0.15625!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 5.469!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label607.Tag = ""
        Me.Label607.Text = "Fecha"
        Me.Label607.Top = 0.396!
        Me.Label607.Width = 0.4166667!
        '
        'Label608
        '
        Me.Label608.Height = 0.125!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 1.854167!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label608.Tag = ""
        Me.Label608.Text = "Fecha"
        Me.Label608.Top = 0.3645833!
        Me.Label608.Width = 0.4166667!
        '
        'Label609
        '
        Me.Label609.Height = 0.1458333!
        Me.Label609.HyperLink = Nothing
        Me.Label609.Left = 1.9375!
        Me.Label609.Name = "Label609"
        Me.Label609.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label609.Tag = ""
        Me.Label609.Text = "Iniciales de la agencia "
        Me.Label609.Top = 0.5833333!
        Me.Label609.Width = 1.020833!
        '
        'Line610
        '
        Me.Line610.Height = 0.0!
        Me.Line610.Left = 1.916667!
        Me.Line610.LineWeight = 0.0!
        Me.Line610.Name = "Line610"
        Me.Line610.Tag = ""
        Me.Line610.Top = 0.5625!
        Me.Line610.Width = 0.905555!
        Me.Line610.X1 = 1.916667!
        Me.Line610.X2 = 2.822222!
        Me.Line610.Y1 = 0.5625!
        Me.Line610.Y2 = 0.5625!
        '
        'Line611
        '
        Me.Line611.Height = 0.0!
        Me.Line611.Left = 5.25!
        Me.Line611.LineWeight = 0.0!
        Me.Line611.Name = "Line611"
        Me.Line611.Tag = ""
        Me.Line611.Top = 0.375!
        Me.Line611.Width = 0.75!
        Me.Line611.X1 = 5.25!
        Me.Line611.X2 = 6.0!
        Me.Line611.Y1 = 0.375!
        Me.Line611.Y2 = 0.375!
        '
        'Label702
        '
        Me.Label702.Height = 0.1458333!
        Me.Label702.HyperLink = Nothing
        Me.Label702.Left = 6.635417!
        Me.Label702.Name = "Label702"
        Me.Label702.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label702.Tag = ""
        Me.Label702.Text = "Iniciales de la agencia "
        Me.Label702.Top = 0.5729167!
        Me.Label702.Width = 1.020833!
        '
        'Line703
        '
        Me.Line703.Height = 0.0!
        Me.Line703.Left = 6.614583!
        Me.Line703.LineWeight = 0.0!
        Me.Line703.Name = "Line703"
        Me.Line703.Tag = ""
        Me.Line703.Top = 0.5625!
        Me.Line703.Width = 0.9055562!
        Me.Line703.X1 = 6.614583!
        Me.Line703.X2 = 7.520139!
        Me.Line703.Y1 = 0.5625!
        Me.Line703.Y2 = 0.5625!
        '
        'GivenDate
        '
        Me.GivenDate.DataField = ""
        Me.GivenDate.DistinctField = ""
        Me.GivenDate.Height = 0.1666667!
        Me.GivenDate.Left = 1.677!
        Me.GivenDate.Name = "GivenDate"
        Me.GivenDate.OutputFormat = resources.GetString("GivenDate.OutputFormat")
        Me.GivenDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.GivenDate.SummaryGroup = ""
        Me.GivenDate.Tag = ""
        Me.GivenDate.Text = Nothing
        Me.GivenDate.Top = 0.198!
        Me.GivenDate.Width = 0.729!
        '
        'MailedDate
        '
        Me.MailedDate.DataField = ""
        Me.MailedDate.DistinctField = ""
        Me.MailedDate.Height = 0.1666667!
        Me.MailedDate.Left = 5.25!
        Me.MailedDate.Name = "MailedDate"
        Me.MailedDate.OutputFormat = resources.GetString("MailedDate.OutputFormat")
        Me.MailedDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.MailedDate.SummaryGroup = ""
        Me.MailedDate.Tag = ""
        Me.MailedDate.Text = Nothing
        Me.MailedDate.Top = 0.198!
        Me.MailedDate.Width = 0.739!
        '
        'chckMail
        '
        Me.chckMail.DataField = ""
        Me.chckMail.Height = 0.1667!
        Me.chckMail.Left = 3.167!
        Me.chckMail.Name = "chckMail"
        Me.chckMail.Style = "color: Black"
        Me.chckMail.Text = "CheckBox1"
        Me.chckMail.Top = 0.198!
        Me.chckMail.Width = 0.1806!
        '
        'CheckBox21
        '
        Me.CheckBox21.DataField = "Given"
        Me.CheckBox21.Height = 0.1667!
        Me.CheckBox21.Left = 0.03600001!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = "CheckBox1"
        Me.CheckBox21.Top = 0.198!
        Me.CheckBox21.Width = 0.1806!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0.0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange({Me.Label530, Me.HearingAgencyZip, Me.Label277, Me.Label279, Me.Label447, Me.Label448, Me.Label449, Me.Label450, Me.Label453, Me.Label389, Me.Label280, Me.Label281, Me.Label283, Me.Label285, Me.Label287, Me.Label288, Me.Label289, Me.Label297, Me.Box298, Me.Label300, Me.Label301, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label309, Me.Text315, Me.Text317, Me.AppealsContactPhone, Me.Label321, Me.Label322, Me.Label323, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.Label328, Me.Text332, Me.Label334, Me.Label365, Me.Line310, Me.Line311, Me.Line312, Me.Label383, Me.Label384, Me.Label385, Me.Label386, Me.Label387, Me.Label388, Me.Label390, Me.txtAgencyContact, Me.Label434, Me.Text435, Me.Label454, Me.Label455, Me.Label456, Me.Label457, Me.Label458, Me.Box459, Me.Label460, Me.Label461, Me.Line462, Me.Label463, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Label471, Me.Label472, Me.Label473, Me.Label474, Me.Label476, Me.Label478, Me.Label480, Me.Label531, Me.Label532, Me.Label540, Me.Label548, Me.Text551, Me.AppealsFax, Me.AppealsEmail, Me.Text558, Me.Label560, Me.HearingAgencyStreetAddress, Me.txtHearingCityStateZipCode, Me.txtAppealsContact, Me.txtHearingPhone, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox26})
        Me.GroupHeader5.Height = 9.791334!
        Me.GroupHeader5.KeepTogether = True
        Me.GroupHeader5.Name = "GroupHeader5"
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
        Me.Label530.Top = 3.73675!
        Me.Label530.Width = 7.625!
        '
        'HearingAgencyZip
        '
        Me.HearingAgencyZip.DataField = "HearingAgencyZip"
        Me.HearingAgencyZip.Height = 0.1666667!
        Me.HearingAgencyZip.Left = 6.479!
        Me.HearingAgencyZip.Name = "HearingAgencyZip"
        Me.HearingAgencyZip.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.HearingAgencyZip.Tag = ""
        Me.HearingAgencyZip.Text = "=FormatField([HearingAgencyZip],""ZipCode"")"
        Me.HearingAgencyZip.Top = 4.246!
        Me.HearingAgencyZip.Width = 1.395833!
        '
        'Label277
        '
        Me.Label277.Height = 0.3229167!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 0!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center; text-decora" &
    "tion: underline"
        Me.Label277.Tag = ""
        Me.Label277.Text = "INSTRUCCIONES PARA PRESENTAR UNA APELACIÓN"
        Me.Label277.Top = 0!
        Me.Label277.Width = 8.0!
        '
        'Label279
        '
        Me.Label279.Height = 0.7708333!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.1875!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label279.Tag = ""
        Me.Label279.Text = resources.GetString("Label279.Text")
        Me.Label279.Top = 0.2916667!
        Me.Label279.Width = 7.71875!
        '
        'Label447
        '
        Me.Label447.Height = 0.2604167!
        Me.Label447.HyperLink = Nothing
        Me.Label447.Left = 0.9583333!
        Me.Label447.Name = "Label447"
        Me.Label447.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align: " &
    "left; text-decoration: underline"
        Me.Label447.Tag = ""
        Me.Label447.Text = "Si no presenta una solicitud de apelación antes de  la fecha límite mencionada ant" &
    "eriormente, perderá sus derechos"
        Me.Label447.Top = 0.875!
        Me.Label447.Width = 7.0!
        '
        'Label448
        '
        Me.Label448.Height = 0.2708333!
        Me.Label448.HyperLink = Nothing
        Me.Label448.Left = 0.7916667!
        Me.Label448.Name = "Label448"
        Me.Label448.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label448.Tag = ""
        Me.Label448.Text = "**"
        Me.Label448.Top = 0.8645833!
        Me.Label448.Width = 0.2083333!
        '
        'Label449
        '
        Me.Label449.Height = 0.2291667!
        Me.Label449.HyperLink = Nothing
        Me.Label449.Left = 6.958333!
        Me.Label449.Name = "Label449"
        Me.Label449.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label449.Tag = ""
        Me.Label449.Text = "**"
        Me.Label449.Top = 1.03125!
        Me.Label449.Width = 0.1770833!
        '
        'Label450
        '
        Me.Label450.Height = 0.1979167!
        Me.Label450.HyperLink = Nothing
        Me.Label450.Left = 3.322917!
        Me.Label450.Name = "Label450"
        Me.Label450.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline"
        Me.Label450.Tag = ""
        Me.Label450.Text = "FECHA LÍMITE: "
        Me.Label450.Top = 0.5729167!
        Me.Label450.Width = 1.020833!
        '
        'Label453
        '
        Me.Label453.Height = 0.2395833!
        Me.Label453.HyperLink = Nothing
        Me.Label453.Left = 0.1875!
        Me.Label453.Name = "Label453"
        Me.Label453.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align: " &
    "left; text-decoration: underline"
        Me.Label453.Tag = ""
        Me.Label453.Text = "de apelación y la resolución entrará en vigor en la fecha que se indica en el reve" &
    "rso de este Aviso de Resolución."
        Me.Label453.Top = 1.041667!
        Me.Label453.Width = 6.770833!
        '
        'Label389
        '
        Me.Label389.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Height = 0.3104167!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 0.1666667!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label389.Tag = ""
        Me.Label389.Text = "  "
        Me.Label389.Top = 2.937!
        Me.Label389.Width = 3.770139!
        '
        'Label280
        '
        Me.Label280.Height = 0.2399169!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 0!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label280.Tag = ""
        Me.Label280.Text = "PASO 1:"
        Me.Label280.Top = 1.27!
        Me.Label280.Width = 0.65625!
        '
        'Label281
        '
        Me.Label281.Height = 0.197667!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.6670001!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label281.Tag = ""
        Me.Label281.Text = "Para solicitar una audiencia de apelación local, llene las siguientes casillas:"
        Me.Label281.Top = 1.26!
        Me.Label281.Width = 4.645833!
        '
        'Label283
        '
        Me.Label283.Height = 0.2291667!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.2395833!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label283.Tag = ""
        Me.Label283.Text = "Nombre del padre/madre:"
        Me.Label283.Top = 1.447417!
        Me.Label283.Width = 1.375!
        '
    End Sub

End Class
