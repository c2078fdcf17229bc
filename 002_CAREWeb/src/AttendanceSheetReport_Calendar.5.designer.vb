Partial Public Class AttendanceSheetReport_Calendar

    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'Label121
        '
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label121.Tag = ""
        Me.Label121.Text = "Program:"
        Me.Label121.Top = 1.625!
        Me.Label121.Width = 1.208333!
        '
        'Label122
        '
        Me.Label122.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label122.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label122.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label122.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label122.Height = 0.25!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 7.791667!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label122.Tag = ""
        Me.Label122.Text = "Factor:"
        Me.Label122.Top = 1.875!
        Me.Label122.Width = 1.208333!
        '
        'Label128
        '
        Me.Label128.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Height = 0.25!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 7.791667!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label128.Tag = ""
        Me.Label128.Text = "PROVIDER COMMENTS"
        Me.Label128.Top = 6.208333!
        Me.Label128.Width = 2.583333!
        '
        'Label131
        '
        Me.Label131.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Height = 0.2083333!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label131.Tag = ""
        Me.Label131.Text = "CERTIFICATION"
        Me.Label131.Top = 6.791667!
        Me.Label131.Width = 7.708333!
        '
        'Label132
        '
        Me.Label132.Height = 0.2083333!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0.1666667!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label132.Tag = ""
        Me.Label132.Text = "I hereby certify the attendance recorded herein is true and accurate."
        Me.Label132.Top = 7.0!
        Me.Label132.Width = 5.791667!
        '
        'Label133
        '
        Me.Label133.Height = 0.2083333!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 0.1666667!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label133.Tag = ""
        Me.Label133.Text = "Parent Signature"
        Me.Label133.Top = 7.541667!
        Me.Label133.Width = 1.5!
        '
        'Label134
        '
        Me.Label134.Height = 0.2083333!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 2.166667!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label134.Tag = ""
        Me.Label134.Text = "Date"
        Me.Label134.Top = 7.541667!
        Me.Label134.Width = 0.5!
        '
        'Label135
        '
        Me.Label135.Height = 0.2083333!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 3.166667!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label135.Tag = ""
        Me.Label135.Text = "Provider Signature"
        Me.Label135.Top = 7.541667!
        Me.Label135.Width = 1.5!
        '
        'Label136
        '
        Me.Label136.Height = 0.2083333!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 5.166667!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label136.Tag = ""
        Me.Label136.Text = "Date"
        Me.Label136.Top = 7.541667!
        Me.Label136.Width = 0.5!
        '
        'Line137
        '
        Me.Line137.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line137.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line137.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line137.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line137.Height = 0.0!
        Me.Line137.Left = 0.1666667!
        Me.Line137.LineWeight = 0.0!
        Me.Line137.Name = "Line137"
        Me.Line137.Tag = ""
        Me.Line137.Top = 7.5!
        Me.Line137.Width = 2.5!
        Me.Line137.X1 = 0.1666667!
        Me.Line137.X2 = 2.666667!
        Me.Line137.Y1 = 7.5!
        Me.Line137.Y2 = 7.5!
        '
        'Line138
        '
        Me.Line138.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line138.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line138.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line138.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line138.Height = 0.0!
        Me.Line138.Left = 3.166667!
        Me.Line138.LineWeight = 0.0!
        Me.Line138.Name = "Line138"
        Me.Line138.Tag = ""
        Me.Line138.Top = 7.5!
        Me.Line138.Width = 2.5!
        Me.Line138.X1 = 3.166667!
        Me.Line138.X2 = 5.666667!
        Me.Line138.Y1 = 7.5!
        Me.Line138.Y2 = 7.5!
        '
        'Label139
        '
        Me.Label139.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Height = 0.75!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 5.958333!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label139.Tag = ""
        Me.Label139.Text = "Agency Acceptance:"
        Me.Label139.Top = 7.0!
        Me.Label139.Width = 1.75!
        '
        'Line140
        '
        Me.Line140.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line140.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line140.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line140.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line140.Height = 0.0!
        Me.Line140.Left = 6.125!
        Me.Line140.LineWeight = 0.0!
        Me.Line140.Name = "Line140"
        Me.Line140.Tag = ""
        Me.Line140.Top = 7.5!
        Me.Line140.Width = 1.416667!
        Me.Line140.X1 = 6.125!
        Me.Line140.X2 = 7.541667!
        Me.Line140.Y1 = 7.5!
        Me.Line140.Y2 = 7.5!
        '
        'Label144
        '
        Me.Label144.Height = 0.1666667!
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = 0.1666667!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label144.Tag = ""
        Me.Label144.Text = "Prog ID:"
        Me.Label144.Top = 7.75!
        Me.Label144.Width = 0.8333333!
        '
        'Label145
        '
        Me.Label145.Height = 0.1666667!
        Me.Label145.HyperLink = Nothing
        Me.Label145.Left = 1.458333!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label145.Tag = ""
        Me.Label145.Text = "Child ID:"
        Me.Label145.Top = 7.75!
        Me.Label145.Width = 0.8333333!
        '
        'Label146
        '
        Me.Label146.Height = 0.1666667!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 2.75!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label146.Tag = ""
        Me.Label146.Text = "Provider ID:"
        Me.Label146.Top = 7.75!
        Me.Label146.Width = 1.0!
        '
        'Box130
        '
        Me.Box130.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box130.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box130.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box130.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box130.Height = 0.9583333!
        Me.Box130.Left = 0!
        Me.Box130.Name = "Box130"
        Me.Box130.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box130.Tag = ""
        Me.Box130.Top = 6.791667!
        Me.Box130.Width = 7.708333!
        '
        'txtDayA1
        '
        Me.txtDayA1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA1.Height = 0.1666667!
        Me.txtDayA1.Left = 1.708333!
        Me.txtDayA1.Name = "txtDayA1"
        Me.txtDayA1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayA1.Tag = ""
        Me.txtDayA1.Text = Nothing
        Me.txtDayA1.Top = 1.458333!
        Me.txtDayA1.Width = 0.25!
        '
        'txtDayA2
        '
        Me.txtDayA2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA2.Height = 0.1666667!
        Me.txtDayA2.Left = 2.666667!
        Me.txtDayA2.Name = "txtDayA2"
        Me.txtDayA2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayA2.Tag = ""
        Me.txtDayA2.Text = Nothing
        Me.txtDayA2.Top = 1.458333!
        Me.txtDayA2.Width = 0.25!
        '
        'txtDayA3
        '
        Me.txtDayA3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA3.Height = 0.1666667!
        Me.txtDayA3.Left = 3.625!
        Me.txtDayA3.Name = "txtDayA3"
        Me.txtDayA3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayA3.Tag = ""
        Me.txtDayA3.Text = Nothing
        Me.txtDayA3.Top = 1.458333!
        Me.txtDayA3.Width = 0.25!
        '
        'txtDayA4
        '
        Me.txtDayA4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA4.Height = 0.1666667!
        Me.txtDayA4.Left = 4.583333!
        Me.txtDayA4.Name = "txtDayA4"
        Me.txtDayA4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayA4.Tag = ""
        Me.txtDayA4.Text = Nothing
        Me.txtDayA4.Top = 1.458333!
        Me.txtDayA4.Width = 0.25!
        '
        'txtDayA5
        '
        Me.txtDayA5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA5.Height = 0.1666667!
        Me.txtDayA5.Left = 5.541667!
        Me.txtDayA5.Name = "txtDayA5"
        Me.txtDayA5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayA5.Tag = ""
        Me.txtDayA5.Text = Nothing
        Me.txtDayA5.Top = 1.458333!
        Me.txtDayA5.Width = 0.25!
        '
        'txtDayA6
        '
        Me.txtDayA6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA6.Height = 0.1666667!
        Me.txtDayA6.Left = 6.5!
        Me.txtDayA6.Name = "txtDayA6"
        Me.txtDayA6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayA6.Tag = ""
        Me.txtDayA6.Text = Nothing
        Me.txtDayA6.Top = 1.458333!
        Me.txtDayA6.Width = 0.25!
        '
        'txtDayA7
        '
        Me.txtDayA7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA7.Height = 0.1666667!
        Me.txtDayA7.Left = 7.458333!
        Me.txtDayA7.Name = "txtDayA7"
        Me.txtDayA7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayA7.Tag = ""
        Me.txtDayA7.Text = Nothing
        Me.txtDayA7.Top = 1.458333!
        Me.txtDayA7.Width = 0.25!
        '
        'txtDayB1
        '
        Me.txtDayB1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayB1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayB1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayB1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayB1.Height = 0.1666667!
        Me.txtDayB1.Left = 1.708333!
        Me.txtDayB1.Name = "txtDayB1"
        Me.txtDayB1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayB1.Tag = ""
        Me.txtDayB1.Text = Nothing
        Me.txtDayB1.Top = 2.291667!
        Me.txtDayB1.Width = 0.25!
        '
        'txtDayC1
        '
        Me.txtDayC1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC1.Height = 0.1666667!
        Me.txtDayC1.Left = 1.708333!
        Me.txtDayC1.Name = "txtDayC1"
        Me.txtDayC1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayC1.Tag = ""
        Me.txtDayC1.Text = Nothing
        Me.txtDayC1.Top = 3.125!
        Me.txtDayC1.Width = 0.25!
        '
        'txtDayD1
        '
        Me.txtDayD1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD1.Height = 0.1666667!
        Me.txtDayD1.Left = 1.708333!
        Me.txtDayD1.Name = "txtDayD1"
        Me.txtDayD1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayD1.Tag = ""
        Me.txtDayD1.Text = Nothing
        Me.txtDayD1.Top = 3.958333!
        Me.txtDayD1.Width = 0.25!
        '
        'txtDayE1
        '
        Me.txtDayE1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE1.Height = 0.1666667!
        Me.txtDayE1.Left = 1.708333!
        Me.txtDayE1.Name = "txtDayE1"
        Me.txtDayE1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayE1.Tag = ""
        Me.txtDayE1.Text = Nothing
        Me.txtDayE1.Top = 4.791667!
        Me.txtDayE1.Width = 0.25!
        '
        'txtDayF1
        '
        Me.txtDayF1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF1.Height = 0.1666667!
        Me.txtDayF1.Left = 1.708333!
        Me.txtDayF1.Name = "txtDayF1"
        Me.txtDayF1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayF1.Tag = ""
        Me.txtDayF1.Text = Nothing
        Me.txtDayF1.Top = 5.625!
        Me.txtDayF1.Width = 0.25!
        '
        'txtDayF2
        '
        Me.txtDayF2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF2.Height = 0.1666667!
        Me.txtDayF2.Left = 2.666667!
        Me.txtDayF2.Name = "txtDayF2"
        Me.txtDayF2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayF2.Tag = ""
        Me.txtDayF2.Text = Nothing
        Me.txtDayF2.Top = 5.625!
        Me.txtDayF2.Width = 0.25!
        '
        'txtDayF3
        '
        Me.txtDayF3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF3.Height = 0.1666667!
        Me.txtDayF3.Left = 3.625!
        Me.txtDayF3.Name = "txtDayF3"
        Me.txtDayF3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayF3.Tag = ""
        Me.txtDayF3.Text = Nothing
        Me.txtDayF3.Top = 5.625!
        Me.txtDayF3.Width = 0.25!
        '
        'txtDayF4
        '
        Me.txtDayF4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF4.Height = 0.1666667!
        Me.txtDayF4.Left = 4.583333!
        Me.txtDayF4.Name = "txtDayF4"
        Me.txtDayF4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayF4.Tag = ""
        Me.txtDayF4.Text = Nothing
        Me.txtDayF4.Top = 5.625!
        Me.txtDayF4.Width = 0.25!
        '
        'txtDayF5
        '
        Me.txtDayF5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF5.Height = 0.1666667!
        Me.txtDayF5.Left = 5.541667!
        Me.txtDayF5.Name = "txtDayF5"
        Me.txtDayF5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayF5.Tag = ""
        Me.txtDayF5.Text = Nothing
        Me.txtDayF5.Top = 5.625!
        Me.txtDayF5.Width = 0.25!
        '
        'txtDayF6
        '
        Me.txtDayF6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF6.Height = 0.1666667!
        Me.txtDayF6.Left = 6.5!
        Me.txtDayF6.Name = "txtDayF6"
        Me.txtDayF6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayF6.Tag = ""
        Me.txtDayF6.Text = Nothing
        Me.txtDayF6.Top = 5.625!
        Me.txtDayF6.Width = 0.25!
        '
        'txtDayF7
        '
        Me.txtDayF7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF7.Height = 0.1666667!
        Me.txtDayF7.Left = 7.458333!
        Me.txtDayF7.Name = "txtDayF7"
        Me.txtDayF7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayF7.Tag = ""
        Me.txtDayF7.Text = Nothing
        Me.txtDayF7.Top = 5.625!
        Me.txtDayF7.Width = 0.25!
        '
        'txtDayE2
        '
        Me.txtDayE2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE2.Height = 0.1666667!
        Me.txtDayE2.Left = 2.666667!
        Me.txtDayE2.Name = "txtDayE2"
        Me.txtDayE2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayE2.Tag = ""
        Me.txtDayE2.Text = Nothing
        Me.txtDayE2.Top = 4.791667!
        Me.txtDayE2.Width = 0.25!
        '
        'txtDayE3
        '
        Me.txtDayE3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE3.Height = 0.1666667!
        Me.txtDayE3.Left = 3.625!
        Me.txtDayE3.Name = "txtDayE3"
        Me.txtDayE3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayE3.Tag = ""
        Me.txtDayE3.Text = Nothing
        Me.txtDayE3.Top = 4.791667!
        Me.txtDayE3.Width = 0.25!
        '
        'txtDayE4
        '
        Me.txtDayE4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE4.Height = 0.1666667!
        Me.txtDayE4.Left = 4.583333!
        Me.txtDayE4.Name = "txtDayE4"
        Me.txtDayE4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayE4.Tag = ""
        Me.txtDayE4.Text = Nothing
        Me.txtDayE4.Top = 4.791667!
        Me.txtDayE4.Width = 0.25!
        '
        'txtDayE5
        '
        Me.txtDayE5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE5.Height = 0.1666667!
        Me.txtDayE5.Left = 5.541667!
        Me.txtDayE5.Name = "txtDayE5"
        Me.txtDayE5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayE5.Tag = ""
        Me.txtDayE5.Text = Nothing
        Me.txtDayE5.Top = 4.791667!
        Me.txtDayE5.Width = 0.25!
        '
        'txtDayE6
        '
        Me.txtDayE6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE6.Height = 0.1666667!
        Me.txtDayE6.Left = 6.5!
        Me.txtDayE6.Name = "txtDayE6"
        Me.txtDayE6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayE6.Tag = ""
        Me.txtDayE6.Text = Nothing
        Me.txtDayE6.Top = 4.791667!
        Me.txtDayE6.Width = 0.25!
        '
        'txtDayE7
        '
        Me.txtDayE7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE7.Height = 0.1666667!
        Me.txtDayE7.Left = 7.458333!
        Me.txtDayE7.Name = "txtDayE7"
        Me.txtDayE7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayE7.Tag = ""
        Me.txtDayE7.Text = Nothing
        Me.txtDayE7.Top = 4.791667!
        Me.txtDayE7.Width = 0.25!
        '
        'txtDayD2
        '
        Me.txtDayD2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD2.Height = 0.1666667!
        Me.txtDayD2.Left = 2.666667!
        Me.txtDayD2.Name = "txtDayD2"
        Me.txtDayD2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayD2.Tag = ""
        Me.txtDayD2.Text = Nothing
        Me.txtDayD2.Top = 3.958333!
        Me.txtDayD2.Width = 0.25!
        '
        'txtDayD3
        '
        Me.txtDayD3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD3.Height = 0.1666667!
        Me.txtDayD3.Left = 3.625!
        Me.txtDayD3.Name = "txtDayD3"
        Me.txtDayD3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayD3.Tag = ""
        Me.txtDayD3.Text = Nothing
        Me.txtDayD3.Top = 3.958333!
        Me.txtDayD3.Width = 0.25!
        '
        'txtDayD4
        '
        Me.txtDayD4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD4.Height = 0.1666667!
        Me.txtDayD4.Left = 4.583333!
        Me.txtDayD4.Name = "txtDayD4"
        Me.txtDayD4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayD4.Tag = ""
        Me.txtDayD4.Text = Nothing
        Me.txtDayD4.Top = 3.958333!
        Me.txtDayD4.Width = 0.25!
        '
        'txtDayD5
        '
        Me.txtDayD5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD5.Height = 0.1666667!
        Me.txtDayD5.Left = 5.541667!
        Me.txtDayD5.Name = "txtDayD5"
        Me.txtDayD5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayD5.Tag = ""
        Me.txtDayD5.Text = Nothing
        Me.txtDayD5.Top = 3.958333!
        Me.txtDayD5.Width = 0.25!
        '
        'txtDayD6
        '
        Me.txtDayD6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD6.Height = 0.1666667!
        Me.txtDayD6.Left = 6.5!
        Me.txtDayD6.Name = "txtDayD6"
        Me.txtDayD6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayD6.Tag = ""
        Me.txtDayD6.Text = Nothing
        Me.txtDayD6.Top = 3.958333!
        Me.txtDayD6.Width = 0.25!
        '
        'txtDayD7
        '
        Me.txtDayD7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD7.Height = 0.1666667!
        Me.txtDayD7.Left = 7.458333!
        Me.txtDayD7.Name = "txtDayD7"
        Me.txtDayD7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayD7.Tag = ""
        Me.txtDayD7.Text = Nothing
        Me.txtDayD7.Top = 3.958333!
        Me.txtDayD7.Width = 0.25!
        '
        'txtDayC2
        '
        Me.txtDayC2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC2.Height = 0.1666667!
        Me.txtDayC2.Left = 2.666667!
        Me.txtDayC2.Name = "txtDayC2"
        Me.txtDayC2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayC2.Tag = ""
        Me.txtDayC2.Text = Nothing
        Me.txtDayC2.Top = 3.125!
        Me.txtDayC2.Width = 0.25!
        '
        'txtDayC3
        '
        Me.txtDayC3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC3.Height = 0.1666667!
        Me.txtDayC3.Left = 3.625!
        Me.txtDayC3.Name = "txtDayC3"
        Me.txtDayC3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtDayC3.Tag = ""
        Me.txtDayC3.Text = Nothing
        Me.txtDayC3.Top = 3.125!
        Me.txtDayC3.Width = 0.25!
        '
        'txtDayC4
        '
        Me.txtDayC4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid

    End Sub

End Class
