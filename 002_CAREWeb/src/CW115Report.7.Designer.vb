Partial Class CW115Report
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CW115Report))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        '
        'txtNoProviderUntraditional0To10
        '
        Me.txtNoProviderUntraditional0To10.Height = 0.1666667!
        Me.txtNoProviderUntraditional0To10.Left = 6.166667!
        Me.txtNoProviderUntraditional0To10.Name = "txtNoProviderUntraditional0To10"
        Me.txtNoProviderUntraditional0To10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: right; ddo-char-set: 1"
        Me.txtNoProviderUntraditional0To10.Tag = ""
        Me.txtNoProviderUntraditional0To10.Text = "NoProviderUntraditional0To10"
        Me.txtNoProviderUntraditional0To10.Top = 5.291667!
        Me.txtNoProviderUntraditional0To10.Width = 0.9166667!
        '
        'Label442
        '
        Me.Label442.Height = 0.125!
        Me.Label442.HyperLink = Nothing
        Me.Label442.Left = 6.166667!
        Me.Label442.Name = "Label442"
        Me.Label442.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label442.Tag = ""
        Me.Label442.Text = "79"
        Me.Label442.Top = 5.291667!
        Me.Label442.Width = 0.125!
        '
        'txtNoProviderUntraditional11To12
        '
        Me.txtNoProviderUntraditional11To12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoProviderUntraditional11To12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoProviderUntraditional11To12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoProviderUntraditional11To12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoProviderUntraditional11To12.DataField = "NoProviderUntraditional11To12"
        Me.txtNoProviderUntraditional11To12.Height = 0.1666667!
        Me.txtNoProviderUntraditional11To12.Left = 7.083333!
        Me.txtNoProviderUntraditional11To12.Name = "txtNoProviderUntraditional11To12"
        Me.txtNoProviderUntraditional11To12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: right; ddo-char-set: 1"
        Me.txtNoProviderUntraditional11To12.Tag = ""
        Me.txtNoProviderUntraditional11To12.Text = "NoProviderUntraditional11To12"
        Me.txtNoProviderUntraditional11To12.Top = 5.291667!
        Me.txtNoProviderUntraditional11To12.Width = 0.875!
        '
        'Label445
        '
        Me.Label445.Height = 0.125!
        Me.Label445.HyperLink = Nothing
        Me.Label445.Left = 7.083333!
        Me.Label445.Name = "Label445"
        Me.Label445.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label445.Tag = ""
        Me.Label445.Text = "80"
        Me.Label445.Top = 5.291667!
        Me.Label445.Width = 0.125!
        '
        'txtNoTransportation0To10
        '
        Me.txtNoTransportation0To10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoTransportation0To10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoTransportation0To10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoTransportation0To10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoTransportation0To10.DataField = "NoTransportation0To10"
        Me.txtNoTransportation0To10.Height = 0.1666667!
        Me.txtNoTransportation0To10.Left = 6.166667!
        Me.txtNoTransportation0To10.Name = "txtNoTransportation0To10"
        Me.txtNoTransportation0To10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: right; ddo-char-set: 1"
        Me.txtNoTransportation0To10.Tag = ""
        Me.txtNoTransportation0To10.Text = "NoTransportation0To10"
        Me.txtNoTransportation0To10.Top = 5.458333!
        Me.txtNoTransportation0To10.Width = 0.9166667!
        '
        'Label448
        '
        Me.Label448.Height = 0.125!
        Me.Label448.HyperLink = Nothing
        Me.Label448.Left = 6.166667!
        Me.Label448.Name = "Label448"
        Me.Label448.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label448.Tag = ""
        Me.Label448.Text = "81"
        Me.Label448.Top = 5.458333!
        Me.Label448.Width = 0.125!
        '
        'txtNoTransportation11To12
        '
        Me.txtNoTransportation11To12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoTransportation11To12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoTransportation11To12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoTransportation11To12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNoTransportation11To12.DataField = "NoTransportation11To12"
        Me.txtNoTransportation11To12.Height = 0.1666667!
        Me.txtNoTransportation11To12.Left = 7.083333!
        Me.txtNoTransportation11To12.Name = "txtNoTransportation11To12"
        Me.txtNoTransportation11To12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: right; ddo-char-set: 1"
        Me.txtNoTransportation11To12.Tag = ""
        Me.txtNoTransportation11To12.Text = "NoTransportation11To12"
        Me.txtNoTransportation11To12.Top = 5.458333!
        Me.txtNoTransportation11To12.Width = 0.875!
        '
        'Label451
        '
        Me.Label451.Height = 0.125!
        Me.Label451.HyperLink = Nothing
        Me.Label451.Left = 7.083333!
        Me.Label451.Name = "Label451"
        Me.Label451.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label451.Tag = ""
        Me.Label451.Text = "82"
        Me.Label451.Top = 5.458333!
        Me.Label451.Width = 0.125!
        '
        'txtOther0To10
        '
        Me.txtOther0To10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOther0To10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOther0To10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOther0To10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOther0To10.DataField = "Other0To10"
        Me.txtOther0To10.Height = 0.1666667!
        Me.txtOther0To10.Left = 6.166667!
        Me.txtOther0To10.Name = "txtOther0To10"
        Me.txtOther0To10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: right; ddo-char-set: 1"
        Me.txtOther0To10.Tag = ""
        Me.txtOther0To10.Text = "Other0To10"
        Me.txtOther0To10.Top = 5.625!
        Me.txtOther0To10.Width = 0.9166667!
        '
        'Label454
        '
        Me.Label454.Height = 0.125!
        Me.Label454.HyperLink = Nothing
        Me.Label454.Left = 6.166667!
        Me.Label454.Name = "Label454"
        Me.Label454.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label454.Tag = ""
        Me.Label454.Text = "83"
        Me.Label454.Top = 5.625!
        Me.Label454.Width = 0.125!
        '
        'txtOther11To12
        '
        Me.txtOther11To12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOther11To12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOther11To12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOther11To12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOther11To12.DataField = "Other11To12"
        Me.txtOther11To12.Height = 0.1666667!
        Me.txtOther11To12.Left = 7.083333!
        Me.txtOther11To12.Name = "txtOther11To12"
        Me.txtOther11To12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: right; ddo-char-set: 1"
        Me.txtOther11To12.Tag = ""
        Me.txtOther11To12.Text = "Other11To12"
        Me.txtOther11To12.Top = 5.625!
        Me.txtOther11To12.Width = 0.875!
        '
        'Label457
        '
        Me.Label457.Height = 0.125!
        Me.Label457.HyperLink = Nothing
        Me.Label457.Left = 7.083333!
        Me.Label457.Name = "Label457"
        Me.Label457.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left; ddo-char-set" & _
            ": 1"
        Me.Label457.Tag = ""
        Me.Label457.Text = "84"
        Me.Label457.Top = 5.625!
        Me.Label457.Width = 0.125!
        '
        'Label60
        '
        Me.Label60.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Height = 0.2916667!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 7.083333!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "background-color: Silver; color: Black; font-weight: normal; text-align: center; " & _
            "ddo-char-set: 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = ""
        Me.Label60.Top = 3.875!
        Me.Label60.Width = 0.875!
        '
        'Label459
        '
        Me.Label459.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label459.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label459.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label459.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label459.Height = 0.3333333!
        Me.Label459.HyperLink = Nothing
        Me.Label459.Left = 7.083333!
        Me.Label459.Name = "Label459"
        Me.Label459.Style = "background-color: Silver; color: Black; font-weight: normal; text-align: center; " & _
            "ddo-char-set: 1"
        Me.Label459.Tag = ""
        Me.Label459.Text = ""
        Me.Label459.Top = 4.625!
        Me.Label459.Width = 0.875!
        '
        'Label460
        '
        Me.Label460.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label460.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label460.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label460.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label460.Height = 0.1666667!
        Me.Label460.HyperLink = Nothing
        Me.Label460.Left = 7.083333!
        Me.Label460.Name = "Label460"
        Me.Label460.Style = "background-color: Silver; color: Black; font-weight: normal; text-align: center; " & _
            "ddo-char-set: 1"
        Me.Label460.Tag = ""
        Me.Label460.Text = ""
        Me.Label460.Top = 4.958333!
        Me.Label460.Width = 0.875!
        '
        'Label461
        '
        Me.Label461.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label461.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label461.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label461.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label461.Height = 0.1666667!
        Me.Label461.HyperLink = Nothing
        Me.Label461.Left = 6.166667!
        Me.Label461.Name = "Label461"
        Me.Label461.Style = "background-color: Silver; color: Black; font-weight: normal; text-align: center; " & _
            "ddo-char-set: 1"
        Me.Label461.Tag = ""
        Me.Label461.Text = ""
        Me.Label461.Top = 5.125!
        Me.Label461.Width = 0.9166667!
        '
        'Label85
        '
        Me.Label85.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Height = 0.625!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 0.0!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label85.Tag = ""
        Me.Label85.Text = "COMMENTS     List APP contact(s), phone number(s) and specify their respons" & _
            "ibility of item(s)/program categories here (if applicable)."
        Me.Label85.Top = 6.416667!
        Me.Label85.Width = 7.958333!
        '
        'Line468
        '
        Me.Line468.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line468.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line468.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line468.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line468.Height = 2.958334!
        Me.Line468.Left = 0.0!
        Me.Line468.LineWeight = 0.0!
        Me.Line468.Name = "Line468"
        Me.Line468.Tag = ""
        Me.Line468.Top = 0.4583333!
        Me.Line468.Width = 0.0!
        Me.Line468.X1 = 0.0!
        Me.Line468.X2 = 0.0!
        Me.Line468.Y1 = 0.4583333!
        Me.Line468.Y2 = 3.416667!
        '
        'Line469
        '
        Me.Line469.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line469.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line469.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line469.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line469.Height = 1.916667!
        Me.Line469.Left = 0.0!
        Me.Line469.LineWeight = 0.0!
        Me.Line469.Name = "Line469"
        Me.Line469.Tag = ""
        Me.Line469.Top = 3.875!
        Me.Line469.Width = 0.0!
        Me.Line469.X1 = 0.0!
        Me.Line469.X2 = 0.0!
        Me.Line469.Y1 = 3.875!
        Me.Line469.Y2 = 5.791667!
        '
        'Label92
        '
        Me.Label92.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Height = 0.3333333!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 6.125!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label92.Tag = ""
        Me.Label92.Text = "DATE COMPLETED"
        Me.Label92.Top = 7.375!
        Me.Label92.Width = 1.833333!
        '
        'Label90
        '
        Me.Label90.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Height = 0.3333333!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 3.416667!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label90.Tag = ""
        Me.Label90.Text = "TELEPHONE"
        Me.Label90.Top = 7.041667!
        Me.Label90.Width = 1.75!
        '
        'Label86
        '
        Me.Label86.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Height = 0.3333333!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.0!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label86.Tag = ""
        Me.Label86.Text = "CONTACT PERSON (Print)"
        Me.Label86.Top = 7.041667!
        Me.Label86.Width = 3.416667!
        '
        'Label465
        '
        Me.Label465.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label465.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label465.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label465.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label465.Height = 0.3333333!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 0.0!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label465.Tag = ""
        Me.Label465.Text = "TITLE/CLASSIFICATION"
        Me.Label465.Top = 7.375!
        Me.Label465.Width = 3.416667!
        '
        'Label467
        '
        Me.Label467.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label467.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label467.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label467.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label467.Height = 0.3333333!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 6.125!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label467.Tag = ""
        Me.Label467.Text = "FAX"
        Me.Label467.Top = 7.041667!
        Me.Label467.Width = 1.833333!
        '
        'Label94
        '
        Me.Label94.DataField = "ReportFooterDescription"
        Me.Label94.Height = 0.1666667!
        Me.Label94.Left = 0.0!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left; ddo-char-set: 1"
        Me.Label94.Tag = ""
        Me.Label94.Text = "=IIf([Forms]![frptCW115]![chkTwoParent]=False,""CW 115 (10/06)"",""CW 115A (10/06)"")" & _
            ""
        Me.Label94.Top = 7.791667!
        Me.Label94.Width = 2.0!
        '
        'Text471
        '
        Me.Text471.DataField = "EMail"
        Me.Text471.Height = 0.1666667!
        Me.Text471.Left = 3.416667!
        Me.Text471.Name = "Text471"
        Me.Text471.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left; ddo-char-set: 1"
        Me.Text471.Tag = ""
        Me.Text471.Text = "=[Forms]![frptCW115]![txtEMail]"
        Me.Text471.Top = 7.541667!
        Me.Text471.Width = 2.708333!
        '
        'Text473
        '
        Me.Text473.DataField = "Extension"
        Me.Text473.Height = 0.1666667!
        Me.Text473.Left = 5.166667!
        Me.Text473.Name = "Text473"
        Me.Text473.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left; ddo-char-set: 1"
        Me.Text473.Tag = ""
        Me.Text473.Text = "=[Forms]![frptCW115]![txtExtension]"
        Me.Text473.Top = 7.208333!
        Me.Text473.Width = 0.9583333!
        '
        'Label472
        '
        Me.Label472.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label472.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label472.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label472.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label472.Height = 0.3333333!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 3.416667!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label472.Tag = ""
        Me.Label472.Text = "EMAIL"
        Me.Label472.Top = 7.375!
        Me.Label472.Width = 2.708333!
        '
        'Label474
        '
        Me.Label474.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label474.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label474.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label474.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label474.Height = 0.3333333!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 5.166667!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label474.Tag = ""
        Me.Label474.Text = "EXTENSION"
        Me.Label474.Top = 7.041667!
        Me.Label474.Width = 0.9583333!
        '
        'txtExpendituresTotal
        '
        Me.txtExpendituresTotal.DataField = resources.GetString("txtExpendituresTotal.DataField")
        Me.txtExpendituresTotal.Height = 0.1666667!
        Me.txtExpendituresTotal.Left = 7.083333!
        Me.txtExpendituresTotal.Name = "txtExpendituresTotal"
        Me.txtExpendituresTotal.OutputFormat = resources.GetString("txtExpendituresTotal.OutputFormat")
        Me.txtExpendituresTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-s" & _
            "et: 1"
        Me.txtExpendituresTotal.Tag = ""
        Me.txtExpendituresTotal.Text = resources.GetString("txtExpendituresTotal.Text")
        Me.txtExpendituresTotal.Top = 1.375!
        Me.txtExpendituresTotal.Width = 0.875!
        '
        'txtExpendituresTotalSafetyNet
        '
        Me.txtExpendituresTotalSafetyNet.DataField = "=ExpendituresExemptTotalSafetyNet+ExpendituresLicensedTotalSafetyNet"
        Me.txtExpendituresTotalSafetyNet.Height = 0.1666667!
        Me.txtExpendituresTotalSafetyNet.Left = 6.166667!
        Me.txtExpendituresTotalSafetyNet.Name = "txtExpendituresTotalSafetyNet"
        Me.txtExpendituresTotalSafetyNet.OutputFormat = resources.GetString("txtExpendituresTotalSafetyNet.OutputFormat")
        Me.txtExpendituresTotalSafetyNet.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" & _
            "t: 1"
        Me.txtExpendituresTotalSafetyNet.Tag = ""
        Me.txtExpendituresTotalSafetyNet.Text = "=[ExpendituresExemptTotalSafetyNet]+[ExpendituresLicensedTotalSafetyNet]"
        Me.txtExpendituresTotalSafetyNet.Top = 1.375!
        Me.txtExpendituresTotalSafetyNet.Width = 0.9166667!
        '
        'txtExpendituresTotalNoAid
        '
        Me.txtExpendituresTotalNoAid.DataField = "=ExpendituresExemptTotalNoAid+ExpendituresLicensedTotalNoAid"
        Me.txtExpendituresTotalNoAid.Height = 0.1666667!
        Me.txtExpendituresTotalNoAid.Left = 5.25!
        Me.txtExpendituresTotalNoAid.Name = "txtExpendituresTotalNoAid"
        Me.txtExpendituresTotalNoAid.OutputFormat = resources.GetString("txtExpendituresTotalNoAid.OutputFormat")
        Me.txtExpendituresTotalNoAid.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" & _
            "t: 1"
        Me.txtExpendituresTotalNoAid.Tag = ""
        Me.txtExpendituresTotalNoAid.Text = "=[ExpendituresExemptTotalNoAid]+[ExpendituresLicensedTotalNoAid]"
        Me.txtExpendituresTotalNoAid.Top = 1.375!
        Me.txtExpendituresTotalNoAid.Width = 0.9166667!
        '
        'txtExpendituresTotalCalLearn
        '
        Me.txtExpendituresTotalCalLearn.DataField = "=ExpendituresExemptTotalCalLearn+ExpendituresLicensedTotalCalLearn"
        Me.txtExpendituresTotalCalLearn.Height = 0.1666667!
        Me.txtExpendituresTotalCalLearn.Left = 4.333333!
        Me.txtExpendituresTotalCalLearn.Name = "txtExpendituresTotalCalLearn"
        Me.txtExpendituresTotalCalLearn.OutputFormat = resources.GetString("txtExpendituresTotalCalLearn.OutputFormat")
        Me.txtExpendituresTotalCalLearn.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" & _
            "t: 1"
        Me.txtExpendituresTotalCalLearn.Tag = ""
        Me.txtExpendituresTotalCalLearn.Text = "=[ExpendituresExemptTotalCalLearn]+[ExpendituresLicensedTotalCalLearn]"
        Me.txtExpendituresTotalCalLearn.Top = 1.375!
        Me.txtExpendituresTotalCalLearn.Width = 0.9166667!
        '
        'txtExpendituresTotalWelfare
        '
        Me.txtExpendituresTotalWelfare.DataField = "=ExpendituresExemptTotalWelfare+ExpendituresLicensedTotalWelfare"
        Me.txtExpendituresTotalWelfare.Height = 0.1666667!
        Me.txtExpendituresTotalWelfare.Left = 3.416667!
        Me.txtExpendituresTotalWelfare.Name = "txtExpendituresTotalWelfare"
        Me.txtExpendituresTotalWelfare.OutputFormat = resources.GetString("txtExpendituresTotalWelfare.OutputFormat")
        Me.txtExpendituresTotalWelfare.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" & _
            "t: 1"
        Me.txtExpendituresTotalWelfare.Tag = ""
        Me.txtExpendituresTotalWelfare.Text = "=[ExpendituresExemptTotalWelfare]+[ExpendituresLicensedTotalWelfare]"
        Me.txtExpendituresTotalWelfare.Top = 1.375!
        Me.txtExpendituresTotalWelfare.Width = 0.9166667!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text478, Me.Text475, Me.txtCountyName, Me.Text10, Me.Label9, Me.Label4, Me.Label476, Me.Label477, Me.Label0, Me.Label1, Me.Label2, Me.Label3, Me.txtReportFamilies})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 1.958333!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.3333333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.333333!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "REPORT MONTH AND YEAR"
        Me.Label9.Top = 1.625!
        Me.Label9.Width = 3.625!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.3333333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "COUNTY NAME"
        Me.Label4.Top = 1.625!
        Me.Label4.Width = 3.416667!
        '
        'Label476
        '
        Me.Label476.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label476.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label476.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label476.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label476.Height = 0.1666667!
        Me.Label476.HyperLink = Nothing
        Me.Label476.Left = 3.416667!
        Me.Label476.Name = "Label476"
        Me.Label476.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label476.Tag = ""
        Me.Label476.Text = "INITIAL"
        Me.Label476.Top = 1.625!
        Me.Label476.Width = 0.9166667!
        '
        'Label477
        '
        Me.Label477.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label477.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label477.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label477.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label477.Height = 0.1666667!
        Me.Label477.HyperLink = Nothing
        Me.Label477.Left = 3.416667!
        Me.Label477.Name = "Label477"
        Me.Label477.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label477.Tag = ""
        Me.Label477.Text = "REVISED"
        Me.Label477.Top = 1.791667!
        Me.Label477.Width = 0.9166667!
        '
        'Text10
        '
        Me.Text10.DataField = "ReportMonthYear"
        Me.Text10.Height = 0.1666667!
        Me.Text10.Left = 4.333333!
        Me.Text10.Name = "Text10"
        Me.Text10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left; ddo-char-set: 1"
        Me.Text10.Tag = ""
        Me.Text10.Text = "=DatePart(""m"",[Forms]![frptCW115]![txtStartDate]) & ""/"" & DatePart(""yyyy"",[Forms]![" & _
            "frptCW115]![txtStartDate])"
        Me.Text10.Top = 1.791667!
        Me.Text10.Width = 3.625!
        '
        'txtCountyName
        '
        Me.txtCountyName.DataField = "CountyName"
        Me.txtCountyName.Height = 0.1666667!
        Me.txtCountyName.Left = 0.0!
        Me.txtCountyName.Name = "txtCountyName"
        Me.txtCountyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left; ddo-char-set: 1"
        Me.txtCountyName.Tag = ""
        Me.txtCountyName.Text = "=[Forms]![frptCW115]![txtCountyName]"
        Me.txtCountyName.Top = 1.791667!
        Me.txtCountyName.Width = 3.416667!
        '
        'Label0
        '
        Me.Label0.Height = 0.1666667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label0.Tag = ""
        Me.Label0.Text = "STATE OF CALIFORNIA - HEALTH AND HUMAN SERVICES AGENCY"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 3.53125!
        '
        'Label1
        '
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.666667!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" & _
            "et: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "CALIFORNIA DEPARTMENT OF SOCIAL SERVICES" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DATA SYSTEMS AND SURVEY DESIGN BUREAU"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 3.291667!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 1.25!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.666667!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" & _
            " 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.Top = 0.2916667!
        Me.Label2.Width = 3.291667!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 13pt; font-weight: bold; te" & _
            "xt-align: left; ddo-char-set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child Care Monthly Report"
        Me.Label3.Top = 0.4583333!
        Me.Label3.Width = 4.25!
        '
        'txtReportFamilies
        '
        Me.txtReportFamilies.DataField = "ReportSubtitle"
        Me.txtReportFamilies.Height = 0.2083333!
        Me.txtReportFamilies.Left = 0.0!
        Me.txtReportFamilies.Name = "txtReportFamilies"
        Me.txtReportFamilies.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " & _
            "13pt; font-weight: bold; text-align: left"
        Me.txtReportFamilies.Tag = ""
        Me.txtReportFamilies.Text = "=IIf([Forms]![frptCW115]![chkTwoParent]=False,""CalWORKs Families"",""Two-Parent Fami" & _
            "lies"")"
        Me.txtReportFamilies.Top = 0.6666667!
        Me.txtReportFamilies.Width = 4.25!
        '
        'Text475
        '
        Me.Text475.DataField = "Revised"
        Me.Text475.Height = 0.1666667!
        Me.Text475.Left = 3.958333!
        Me.Text475.Name = "Text475"
        Me.Text475.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: center; ddo-char-set: 1"
        Me.Text475.Tag = ""
        Me.Text475.Text = "=IIf([Forms]![frptCW115]![fraInitialRevised]=2,""X"",Null)"
        Me.Text475.Top = 1.791667!
        Me.Text475.Width = 0.375!
        '
        'Text478
        '
        Me.Text478.DataField = "Initial"
        Me.Text478.Height = 0.1666667!
        Me.Text478.Left = 3.958333!
        Me.Text478.Name = "Text478"
        Me.Text478.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: center; ddo-char-set: 1"
        Me.Text478.Tag = ""
        Me.Text478.Text = "=IIf([Forms]![frptCW115]![fraInitialRevised]=1,""X"",Null)"
        Me.Text478.Top = 1.625!
        Me.Text478.Width = 0.375!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'txtPageNumber
        '
        Me.txtPageNumber.CanShrink = True
        Me.txtPageNumber.FormatString = "Page {PageNumber} of {PageCount}"
        Me.txtPageNumber.Height = 0.167!
        Me.txtPageNumber.Left = 3.5!
        Me.txtPageNumber.Name = "txtPageNumber"
        Me.txtPageNumber.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: normal; font-weigh" & _
            "t: normal; text-align: center; vertical-align: top; ddo-char-set: 1"
        Me.txtPageNumber.Top = 7.792!
        Me.txtPageNumber.Width = 1.0!
        '
        'CW115Report
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport" & _
            "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCW115_200301]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.9625!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" & _
                    "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoCare11To12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoCare0To10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStage1WaitToTxStaffingTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStage1WaitToTxFundingTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStage1WaitToTxTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStage1WaitToTxSafetyNetTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStage1WaitToTxNoAidTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStage1WaitToTxCalLearnTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStage1WaitToTxWelfareTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStage1WaitToTxProgramNoAid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExpendituresLicensedTotalNoAid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactPerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeaderDate, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
