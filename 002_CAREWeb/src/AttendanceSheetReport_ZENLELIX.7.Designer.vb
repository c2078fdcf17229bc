Partial Public Class AttendanceSheetReport_ZENLELIX
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.txtTypeF4.Tag = ""
        Me.txtTypeF4.Text = Nothing
        Me.txtTypeF4.Top = 5.343667!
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
        Me.txtTypeF5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.txtTypeF5.Tag = ""
        Me.txtTypeF5.Text = Nothing
        Me.txtTypeF5.Top = 5.343667!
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
        Me.txtTypeF6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.txtTypeF6.Tag = ""
        Me.txtTypeF6.Text = Nothing
        Me.txtTypeF6.Top = 5.343667!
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
        Me.txtTypeF7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.txtTypeF7.Tag = ""
        Me.txtTypeF7.Text = Nothing
        Me.txtTypeF7.Top = 5.343667!
        Me.txtTypeF7.Width = 0.25!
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
        Me.Box275.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box275.Tag = ""
        Me.Box275.Top = 2.010333!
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
        Me.Box276.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box276.Tag = ""
        Me.Box276.Top = 2.010333!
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
        Me.Box277.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box277.Tag = ""
        Me.Box277.Top = 2.010333!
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
        Me.Box278.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box278.Tag = ""
        Me.Box278.Top = 2.010333!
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
        Me.Box279.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box279.Tag = ""
        Me.Box279.Top = 2.010333!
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
        Me.Box280.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box280.Tag = ""
        Me.Box280.Top = 2.010333!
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
        Me.Box281.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box281.Tag = ""
        Me.Box281.Top = 2.010333!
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
        Me.Box282.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box282.Tag = ""
        Me.Box282.Top = 2.843667!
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
        Me.Box283.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box283.Tag = ""
        Me.Box283.Top = 3.677!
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
        Me.Box284.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box284.Tag = ""
        Me.Box284.Top = 4.510333!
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
        Me.Box285.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box285.Tag = ""
        Me.Box285.Top = 5.343667!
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
        Me.Box286.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box286.Tag = ""
        Me.Box286.Top = 2.843667!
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
        Me.Box287.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box287.Tag = ""
        Me.Box287.Top = 2.843667!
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
        Me.Box288.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box288.Tag = ""
        Me.Box288.Top = 2.843667!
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
        Me.Box289.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box289.Tag = ""
        Me.Box289.Top = 2.843667!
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
        Me.Box290.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box290.Tag = ""
        Me.Box290.Top = 2.843667!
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
        Me.Box291.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box291.Tag = ""
        Me.Box291.Top = 2.843667!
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
        Me.Box292.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box292.Tag = ""
        Me.Box292.Top = 3.677!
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
        Me.Box293.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box293.Tag = ""
        Me.Box293.Top = 3.677!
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
        Me.Box294.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box294.Tag = ""
        Me.Box294.Top = 3.677!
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
        Me.Box295.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box295.Tag = ""
        Me.Box295.Top = 3.677!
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
        Me.Box296.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box296.Tag = ""
        Me.Box296.Top = 3.677!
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
        Me.Box297.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box297.Tag = ""
        Me.Box297.Top = 3.677!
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
        Me.Box298.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box298.Tag = ""
        Me.Box298.Top = 4.510333!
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
        Me.Box299.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box299.Tag = ""
        Me.Box299.Top = 4.510333!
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
        Me.Box300.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box300.Tag = ""
        Me.Box300.Top = 4.510333!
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
        Me.Box301.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box301.Tag = ""
        Me.Box301.Top = 4.510333!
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
        Me.Box302.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box302.Tag = ""
        Me.Box302.Top = 4.510333!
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
        Me.Box303.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box303.Tag = ""
        Me.Box303.Top = 4.510333!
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
        Me.Box304.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box304.Tag = ""
        Me.Box304.Top = 5.343667!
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
        Me.Box305.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box305.Tag = ""
        Me.Box305.Top = 5.343667!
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
        Me.Box306.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box306.Tag = ""
        Me.Box306.Top = 5.343667!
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
        Me.Box307.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box307.Tag = ""
        Me.Box307.Top = 5.343667!
        Me.Box307.Width = 0.9583333!
        '
        'Box308
        '
        Me.Box308.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box308.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box308.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box308.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box308.Height = 0.4166667!
        Me.Box308.Left = 5.791667!
        Me.Box308.Name = "Box308"
        Me.Box308.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box308.Tag = ""
        Me.Box308.Top = 5.343667!
        Me.Box308.Width = 0.9583333!
        '
        'Box309
        '
        Me.Box309.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box309.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box309.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box309.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box309.Height = 0.4166667!
        Me.Box309.Left = 6.75!
        Me.Box309.Name = "Box309"
        Me.Box309.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box309.Tag = ""
        Me.Box309.Top = 5.343667!
        Me.Box309.Width = 0.9583333!
        '
        'BoxF1
        '
        Me.BoxF1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF1.Height = 0.4166667!
        Me.BoxF1.Left = 1.0!
        Me.BoxF1.Name = "BoxF1"
        Me.BoxF1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxF1.Tag = ""
        Me.BoxF1.Top = 5.760333!
        Me.BoxF1.Width = 0.9583333!
        '
        'BoxF2
        '
        Me.BoxF2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF2.Height = 0.4166667!
        Me.BoxF2.Left = 1.958333!
        Me.BoxF2.Name = "BoxF2"
        Me.BoxF2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxF2.Tag = ""
        Me.BoxF2.Top = 5.760333!
        Me.BoxF2.Width = 0.9583333!
        '
        'BoxF3
        '
        Me.BoxF3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF3.Height = 0.4166667!
        Me.BoxF3.Left = 2.916667!
        Me.BoxF3.Name = "BoxF3"
        Me.BoxF3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxF3.Tag = ""
        Me.BoxF3.Top = 5.760333!
        Me.BoxF3.Width = 0.9583333!
        '
        'BoxF4
        '
        Me.BoxF4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF4.Height = 0.4166667!
        Me.BoxF4.Left = 3.875!
        Me.BoxF4.Name = "BoxF4"
        Me.BoxF4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxF4.Tag = ""
        Me.BoxF4.Top = 5.760333!
        Me.BoxF4.Width = 0.9583333!
        '
        'BoxF5
        '
        Me.BoxF5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub


End Class
