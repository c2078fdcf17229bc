Partial Public Class AttendanceSheetReport_Calendar
	Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.txtTypeE6.Top = 4.791667!
        Me.txtTypeE6.Width = 0.25!
        '
        'txtTypeE7
        '
        Me.txtTypeE7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeE7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeE7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeE7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeE7.Height = 0.1666667!
        Me.txtTypeE7.Left = 6.75!
        Me.txtTypeE7.Name = "txtTypeE7"
        Me.txtTypeE7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtTypeE7.Tag = ""
        Me.txtTypeE7.Text = Nothing
        Me.txtTypeE7.Top = 4.791667!
        Me.txtTypeE7.Width = 0.25!
        '
        'txtTypeF2
        '
        Me.txtTypeF2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF2.Height = 0.1666667!
        Me.txtTypeF2.Left = 1.958333!
        Me.txtTypeF2.Name = "txtTypeF2"
        Me.txtTypeF2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtTypeF2.Tag = ""
        Me.txtTypeF2.Text = Nothing
        Me.txtTypeF2.Top = 5.625!
        Me.txtTypeF2.Width = 0.25!
        '
        'txtTypeF3
        '
        Me.txtTypeF3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF3.Height = 0.1666667!
        Me.txtTypeF3.Left = 2.916667!
        Me.txtTypeF3.Name = "txtTypeF3"
        Me.txtTypeF3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtTypeF3.Tag = ""
        Me.txtTypeF3.Text = Nothing
        Me.txtTypeF3.Top = 5.625!
        Me.txtTypeF3.Width = 0.25!
        '
        'txtTypeF4
        '
        Me.txtTypeF4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF4.Height = 0.1666667!
        Me.txtTypeF4.Left = 3.875!
        Me.txtTypeF4.Name = "txtTypeF4"
        Me.txtTypeF4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtTypeF4.Tag = ""
        Me.txtTypeF4.Text = Nothing
        Me.txtTypeF4.Top = 5.625!
        Me.txtTypeF4.Width = 0.25!
        '
        'txtTypeF5
        '
        Me.txtTypeF5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF5.Height = 0.1666667!
        Me.txtTypeF5.Left = 4.833333!
        Me.txtTypeF5.Name = "txtTypeF5"
        Me.txtTypeF5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtTypeF5.Tag = ""
        Me.txtTypeF5.Text = Nothing
        Me.txtTypeF5.Top = 5.625!
        Me.txtTypeF5.Width = 0.25!
        '
        'txtTypeF6
        '
        Me.txtTypeF6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF6.Height = 0.1666667!
        Me.txtTypeF6.Left = 5.791667!
        Me.txtTypeF6.Name = "txtTypeF6"
        Me.txtTypeF6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtTypeF6.Tag = ""
        Me.txtTypeF6.Text = Nothing
        Me.txtTypeF6.Top = 5.625!
        Me.txtTypeF6.Width = 0.25!
        '
        'txtTypeF7
        '
        Me.txtTypeF7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTypeF7.Height = 0.1666667!
        Me.txtTypeF7.Left = 6.75!
        Me.txtTypeF7.Name = "txtTypeF7"
        Me.txtTypeF7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtTypeF7.Tag = ""
        Me.txtTypeF7.Text = Nothing
        Me.txtTypeF7.Top = 5.625!
        Me.txtTypeF7.Width = 0.25!
        '
        'Box268
        '
        Me.Box268.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box268.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box268.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box268.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box268.Height = 0.4166667!
        Me.Box268.Left = 1.0!
        Me.Box268.Name = "Box268"
        Me.Box268.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box268.Tag = ""
        Me.Box268.Top = 1.458333!
        Me.Box268.Width = 0.9583333!
        '
        'Box269
        '
        Me.Box269.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box269.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box269.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box269.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box269.Height = 0.4166667!
        Me.Box269.Left = 1.958333!
        Me.Box269.Name = "Box269"
        Me.Box269.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box269.Tag = ""
        Me.Box269.Top = 1.458333!
        Me.Box269.Width = 0.9583333!
        '
        'Box270
        '
        Me.Box270.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box270.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box270.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box270.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box270.Height = 0.4166667!
        Me.Box270.Left = 2.916667!
        Me.Box270.Name = "Box270"
        Me.Box270.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box270.Tag = ""
        Me.Box270.Top = 1.458333!
        Me.Box270.Width = 0.9583333!
        '
        'Box271
        '
        Me.Box271.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box271.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box271.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box271.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box271.Height = 0.4166667!
        Me.Box271.Left = 3.875!
        Me.Box271.Name = "Box271"
        Me.Box271.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box271.Tag = ""
        Me.Box271.Top = 1.458333!
        Me.Box271.Width = 0.9583333!
        '
        'Box272
        '
        Me.Box272.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box272.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box272.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box272.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box272.Height = 0.4166667!
        Me.Box272.Left = 4.833333!
        Me.Box272.Name = "Box272"
        Me.Box272.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box272.Tag = ""
        Me.Box272.Top = 1.458333!
        Me.Box272.Width = 0.9583333!
        '
        'Box273
        '
        Me.Box273.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box273.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box273.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box273.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box273.Height = 0.4166667!
        Me.Box273.Left = 5.791667!
        Me.Box273.Name = "Box273"
        Me.Box273.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box273.Tag = ""
        Me.Box273.Top = 1.458333!
        Me.Box273.Width = 0.9583333!
        '
        'Box274
        '
        Me.Box274.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box274.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box274.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box274.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box274.Height = 0.4166667!
        Me.Box274.Left = 6.75!
        Me.Box274.Name = "Box274"
        Me.Box274.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box274.Tag = ""
        Me.Box274.Top = 1.458333!
        Me.Box274.Width = 0.9583333!
        '
        'Box275
        '
        Me.Box275.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box275.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box275.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box275.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box275.Height = 0.4166667!
        Me.Box275.Left = 1.0!
        Me.Box275.Name = "Box275"
        Me.Box275.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box275.Tag = ""
        Me.Box275.Top = 2.291667!
        Me.Box275.Width = 0.9583333!
        '
        'Box276
        '
        Me.Box276.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Height = 0.4166667!
        Me.Box276.Left = 1.958333!
        Me.Box276.Name = "Box276"
        Me.Box276.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box276.Tag = ""
        Me.Box276.Top = 2.291667!
        Me.Box276.Width = 0.9583333!
        '
        'Box277
        '
        Me.Box277.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box277.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box277.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box277.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box277.Height = 0.4166667!
        Me.Box277.Left = 2.916667!
        Me.Box277.Name = "Box277"
        Me.Box277.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box277.Tag = ""
        Me.Box277.Top = 2.291667!
        Me.Box277.Width = 0.9583333!
        '
        'Box278
        '
        Me.Box278.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box278.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box278.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box278.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box278.Height = 0.4166667!
        Me.Box278.Left = 3.875!
        Me.Box278.Name = "Box278"
        Me.Box278.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box278.Tag = ""
        Me.Box278.Top = 2.291667!
        Me.Box278.Width = 0.9583333!
        '
        'Box279
        '
        Me.Box279.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box279.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box279.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box279.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box279.Height = 0.4166667!
        Me.Box279.Left = 4.833333!
        Me.Box279.Name = "Box279"
        Me.Box279.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box279.Tag = ""
        Me.Box279.Top = 2.291667!
        Me.Box279.Width = 0.9583333!
        '
        'Box280
        '
        Me.Box280.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Height = 0.4166667!
        Me.Box280.Left = 5.791667!
        Me.Box280.Name = "Box280"
        Me.Box280.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box280.Tag = ""
        Me.Box280.Top = 2.291667!
        Me.Box280.Width = 0.9583333!
        '
        'Box281
        '
        Me.Box281.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box281.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box281.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box281.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box281.Height = 0.4166667!
        Me.Box281.Left = 6.75!
        Me.Box281.Name = "Box281"
        Me.Box281.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box281.Tag = ""
        Me.Box281.Top = 2.291667!
        Me.Box281.Width = 0.9583333!
        '
        'Box282
        '
        Me.Box282.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box282.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box282.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box282.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box282.Height = 0.4166667!
        Me.Box282.Left = 1.0!
        Me.Box282.Name = "Box282"
        Me.Box282.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box282.Tag = ""
        Me.Box282.Top = 3.125!
        Me.Box282.Width = 0.9583333!
        '
        'Box283
        '
        Me.Box283.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Height = 0.4166667!
        Me.Box283.Left = 1.0!
        Me.Box283.Name = "Box283"
        Me.Box283.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box283.Tag = ""
        Me.Box283.Top = 3.958333!
        Me.Box283.Width = 0.9583333!
        '
        'Box284
        '
        Me.Box284.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Height = 0.4166667!
        Me.Box284.Left = 1.0!
        Me.Box284.Name = "Box284"
        Me.Box284.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box284.Tag = ""
        Me.Box284.Top = 4.791667!
        Me.Box284.Width = 0.9583333!
        '
        'Box285
        '
        Me.Box285.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Height = 0.4166667!
        Me.Box285.Left = 1.0!
        Me.Box285.Name = "Box285"
        Me.Box285.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box285.Tag = ""
        Me.Box285.Top = 5.625!
        Me.Box285.Width = 0.9583333!
        '
        'Box286
        '
        Me.Box286.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Height = 0.4166667!
        Me.Box286.Left = 1.958333!
        Me.Box286.Name = "Box286"
        Me.Box286.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box286.Tag = ""
        Me.Box286.Top = 3.125!
        Me.Box286.Width = 0.9583333!
        '
        'Box287
        '
        Me.Box287.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Height = 0.4166667!
        Me.Box287.Left = 2.916667!
        Me.Box287.Name = "Box287"
        Me.Box287.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box287.Tag = ""
        Me.Box287.Top = 3.125!
        Me.Box287.Width = 0.9583333!
        '
        'Box288
        '
        Me.Box288.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Height = 0.4166667!
        Me.Box288.Left = 3.875!
        Me.Box288.Name = "Box288"
        Me.Box288.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box288.Tag = ""
        Me.Box288.Top = 3.125!
        Me.Box288.Width = 0.9583333!
        '
        'Box289
        '
        Me.Box289.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box289.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box289.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box289.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box289.Height = 0.4166667!
        Me.Box289.Left = 4.833333!
        Me.Box289.Name = "Box289"
        Me.Box289.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box289.Tag = ""
        Me.Box289.Top = 3.125!
        Me.Box289.Width = 0.9583333!
        '
        'Box290
        '
        Me.Box290.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box290.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box290.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box290.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box290.Height = 0.4166667!
        Me.Box290.Left = 5.791667!
        Me.Box290.Name = "Box290"
        Me.Box290.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box290.Tag = ""
        Me.Box290.Top = 3.125!
        Me.Box290.Width = 0.9583333!
        '
        'Box291
        '
        Me.Box291.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box291.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box291.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box291.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box291.Height = 0.4166667!
        Me.Box291.Left = 6.75!
        Me.Box291.Name = "Box291"
        Me.Box291.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box291.Tag = ""
        Me.Box291.Top = 3.125!
        Me.Box291.Width = 0.9583333!
        '
        'Box292
        '
        Me.Box292.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box292.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box292.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box292.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box292.Height = 0.4166667!
        Me.Box292.Left = 1.958333!
        Me.Box292.Name = "Box292"
        Me.Box292.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box292.Tag = ""
        Me.Box292.Top = 3.958333!
        Me.Box292.Width = 0.9583333!
        '
        'Box293
        '
        Me.Box293.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box293.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box293.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box293.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box293.Height = 0.4166667!
        Me.Box293.Left = 2.916667!
        Me.Box293.Name = "Box293"
        Me.Box293.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box293.Tag = ""
        Me.Box293.Top = 3.958333!
        Me.Box293.Width = 0.9583333!
        '
        'Box294
        '
        Me.Box294.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box294.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box294.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box294.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box294.Height = 0.4166667!
        Me.Box294.Left = 3.875!
        Me.Box294.Name = "Box294"
        Me.Box294.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box294.Tag = ""
        Me.Box294.Top = 3.958333!
        Me.Box294.Width = 0.9583333!
        '
        'Box295
        '
        Me.Box295.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box295.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box295.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box295.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box295.Height = 0.4166667!
        Me.Box295.Left = 4.833333!
        Me.Box295.Name = "Box295"
        Me.Box295.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box295.Tag = ""
        Me.Box295.Top = 3.958333!
        Me.Box295.Width = 0.9583333!
        '
        'Box296
        '
        Me.Box296.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box296.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box296.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box296.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box296.Height = 0.4166667!
        Me.Box296.Left = 5.791667!
        Me.Box296.Name = "Box296"
        Me.Box296.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box296.Tag = ""
        Me.Box296.Top = 3.958333!
        Me.Box296.Width = 0.9583333!
        '
        'Box297
        '
        Me.Box297.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box297.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box297.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box297.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box297.Height = 0.4166667!
        Me.Box297.Left = 6.75!
        Me.Box297.Name = "Box297"
        Me.Box297.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box297.Tag = ""
        Me.Box297.Top = 3.958333!
        Me.Box297.Width = 0.9583333!
        '
        'Box298
        '
        Me.Box298.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Height = 0.4166667!
        Me.Box298.Left = 1.958333!
        Me.Box298.Name = "Box298"
        Me.Box298.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box298.Tag = ""
        Me.Box298.Top = 4.791667!
        Me.Box298.Width = 0.9583333!
        '
        'Box299
        '
        Me.Box299.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box299.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box299.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box299.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box299.Height = 0.4166667!
        Me.Box299.Left = 2.916667!
        Me.Box299.Name = "Box299"
        Me.Box299.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box299.Tag = ""
        Me.Box299.Top = 4.791667!
        Me.Box299.Width = 0.9583333!
        '
        'Box300
        '
        Me.Box300.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box300.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box300.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box300.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box300.Height = 0.4166667!
        Me.Box300.Left = 3.875!
        Me.Box300.Name = "Box300"
        Me.Box300.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box300.Tag = ""
        Me.Box300.Top = 4.791667!
        Me.Box300.Width = 0.9583333!
        '
        'Box301
        '
        Me.Box301.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box301.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box301.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box301.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box301.Height = 0.4166667!
        Me.Box301.Left = 4.833333!
        Me.Box301.Name = "Box301"
        Me.Box301.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box301.Tag = ""
        Me.Box301.Top = 4.791667!
        Me.Box301.Width = 0.9583333!
        '
        'Box302
        '
        Me.Box302.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box302.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box302.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box302.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box302.Height = 0.4166667!
        Me.Box302.Left = 5.791667!
        Me.Box302.Name = "Box302"
        Me.Box302.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box302.Tag = ""
        Me.Box302.Top = 4.791667!
        Me.Box302.Width = 0.9583333!
        '
        'Box303
        '
        Me.Box303.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box303.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box303.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box303.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box303.Height = 0.4166667!
        Me.Box303.Left = 6.75!
        Me.Box303.Name = "Box303"
        Me.Box303.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box303.Tag = ""
        Me.Box303.Top = 4.791667!
        Me.Box303.Width = 0.9583333!
        '
        'Box304
        '
        Me.Box304.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box304.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box304.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box304.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box304.Height = 0.4166667!
        Me.Box304.Left = 1.958333!
        Me.Box304.Name = "Box304"
        Me.Box304.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box304.Tag = ""
        Me.Box304.Top = 5.625!
        Me.Box304.Width = 0.9583333!
        '
        'Box305
        '
        Me.Box305.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box305.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box305.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box305.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box305.Height = 0.4166667!
        Me.Box305.Left = 2.916667!
        Me.Box305.Name = "Box305"
        Me.Box305.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box305.Tag = ""
        Me.Box305.Top = 5.625!
        Me.Box305.Width = 0.9583333!
        '
        'Box306
        '
        Me.Box306.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box306.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box306.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box306.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box306.Height = 0.4166667!
        Me.Box306.Left = 3.875!
        Me.Box306.Name = "Box306"
        Me.Box306.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box306.Tag = ""
        Me.Box306.Top = 5.625!
        Me.Box306.Width = 0.9583333!
        '
        'Box307
        '
        Me.Box307.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box307.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box307.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box307.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box307.Height = 0.4166667!
        Me.Box307.Left = 4.833333!
        Me.Box307.Name = "Box307"
        Me.Box307.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box307.Tag = ""
        Me.Box307.Top = 5.625!
        Me.Box307.Width = 0.9583333!
        '
        'Box308
        '
        Me.Box308.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box308.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box308.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub
End Class
