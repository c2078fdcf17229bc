Partial Public Class AttendanceSheetReport_Calendar
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.Box308.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box308.Height = 0.4166667!
        Me.Box308.Left = 5.791667!
        Me.Box308.Name = "Box308"
        Me.Box308.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box308.Tag = ""
        Me.Box308.Top = 5.625!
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
        Me.Box309.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box309.Tag = ""
        Me.Box309.Top = 5.625!
        Me.Box309.Width = 0.9583333!
        '
        'Box310
        '
        Me.Box310.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box310.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box310.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box310.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box310.Height = 0.4166667!
        Me.Box310.Left = 1.0!
        Me.Box310.Name = "Box310"
        Me.Box310.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box310.Tag = ""
        Me.Box310.Top = 6.041667!
        Me.Box310.Width = 0.9583333!
        '
        'Box311
        '
        Me.Box311.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box311.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box311.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box311.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box311.Height = 0.4166667!
        Me.Box311.Left = 1.958333!
        Me.Box311.Name = "Box311"
        Me.Box311.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box311.Tag = ""
        Me.Box311.Top = 6.041667!
        Me.Box311.Width = 0.9583333!
        '
        'Box312
        '
        Me.Box312.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box312.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box312.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box312.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box312.Height = 0.4166667!
        Me.Box312.Left = 2.916667!
        Me.Box312.Name = "Box312"
        Me.Box312.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box312.Tag = ""
        Me.Box312.Top = 6.041667!
        Me.Box312.Width = 0.9583333!
        '
        'Box313
        '
        Me.Box313.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box313.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box313.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box313.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box313.Height = 0.4166667!
        Me.Box313.Left = 3.875!
        Me.Box313.Name = "Box313"
        Me.Box313.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box313.Tag = ""
        Me.Box313.Top = 6.041667!
        Me.Box313.Width = 0.9583333!
        '
        'Box314
        '
        Me.Box314.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box314.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box314.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box314.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box314.Height = 0.4166667!
        Me.Box314.Left = 4.833333!
        Me.Box314.Name = "Box314"
        Me.Box314.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box314.Tag = ""
        Me.Box314.Top = 6.041667!
        Me.Box314.Width = 0.9583333!
        '
        'Box315
        '
        Me.Box315.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box315.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box315.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box315.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box315.Height = 0.4166667!
        Me.Box315.Left = 5.791667!
        Me.Box315.Name = "Box315"
        Me.Box315.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box315.Tag = ""
        Me.Box315.Top = 6.041667!
        Me.Box315.Width = 0.9583333!
        '
        'Box316
        '
        Me.Box316.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box316.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box316.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box316.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box316.Height = 0.4166667!
        Me.Box316.Left = 6.75!
        Me.Box316.Name = "Box316"
        Me.Box316.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box316.Tag = ""
        Me.Box316.Top = 6.041667!
        Me.Box316.Width = 0.9583333!
        '
        'Box317
        '
        Me.Box317.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box317.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box317.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box317.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box317.Height = 0.4166667!
        Me.Box317.Left = 1.0!
        Me.Box317.Name = "Box317"
        Me.Box317.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box317.Tag = ""
        Me.Box317.Top = 5.208333!
        Me.Box317.Width = 0.9583333!
        '
        'Box318
        '
        Me.Box318.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box318.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box318.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box318.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box318.Height = 0.4166667!
        Me.Box318.Left = 1.0!
        Me.Box318.Name = "Box318"
        Me.Box318.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box318.Tag = ""
        Me.Box318.Top = 4.375!
        Me.Box318.Width = 0.9583333!
        '
        'Box319
        '
        Me.Box319.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box319.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box319.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box319.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box319.Height = 0.4166667!
        Me.Box319.Left = 1.0!
        Me.Box319.Name = "Box319"
        Me.Box319.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box319.Tag = ""
        Me.Box319.Top = 3.541667!
        Me.Box319.Width = 0.9583333!
        '
        'Box320
        '
        Me.Box320.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box320.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box320.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box320.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box320.Height = 0.4166667!
        Me.Box320.Left = 1.0!
        Me.Box320.Name = "Box320"
        Me.Box320.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box320.Tag = ""
        Me.Box320.Top = 2.708333!
        Me.Box320.Width = 0.9583333!
        '
        'Box321
        '
        Me.Box321.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box321.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box321.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box321.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box321.Height = 0.4166667!
        Me.Box321.Left = 1.0!
        Me.Box321.Name = "Box321"
        Me.Box321.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box321.Tag = ""
        Me.Box321.Top = 1.875!
        Me.Box321.Width = 0.9583333!
        '
        'Box322
        '
        Me.Box322.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box322.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box322.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box322.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box322.Height = 0.4166667!
        Me.Box322.Left = 1.958333!
        Me.Box322.Name = "Box322"
        Me.Box322.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box322.Tag = ""
        Me.Box322.Top = 1.875!
        Me.Box322.Width = 0.9583333!
        '
        'Box323
        '
        Me.Box323.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box323.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box323.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box323.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box323.Height = 0.4166667!
        Me.Box323.Left = 2.916667!
        Me.Box323.Name = "Box323"
        Me.Box323.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box323.Tag = ""
        Me.Box323.Top = 1.875!
        Me.Box323.Width = 0.9583333!
        '
        'Box324
        '
        Me.Box324.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box324.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box324.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box324.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box324.Height = 0.4166667!
        Me.Box324.Left = 3.875!
        Me.Box324.Name = "Box324"
        Me.Box324.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box324.Tag = ""
        Me.Box324.Top = 1.875!
        Me.Box324.Width = 0.9583333!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.4166667!
        Me.Box325.Left = 4.833333!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box325.Tag = ""
        Me.Box325.Top = 1.875!
        Me.Box325.Width = 0.9583333!
        '
        'Box326
        '
        Me.Box326.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box326.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box326.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box326.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box326.Height = 0.4166667!
        Me.Box326.Left = 5.791667!
        Me.Box326.Name = "Box326"
        Me.Box326.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box326.Tag = ""
        Me.Box326.Top = 1.875!
        Me.Box326.Width = 0.9583333!
        '
        'Box327
        '
        Me.Box327.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box327.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box327.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box327.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box327.Height = 0.4166667!
        Me.Box327.Left = 6.75!
        Me.Box327.Name = "Box327"
        Me.Box327.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box327.Tag = ""
        Me.Box327.Top = 1.875!
        Me.Box327.Width = 0.9583333!
        '
        'Box328
        '
        Me.Box328.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box328.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box328.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box328.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box328.Height = 0.4166667!
        Me.Box328.Left = 1.958333!
        Me.Box328.Name = "Box328"
        Me.Box328.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box328.Tag = ""
        Me.Box328.Top = 2.708333!
        Me.Box328.Width = 0.9583333!
        '
        'Box329
        '
        Me.Box329.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box329.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box329.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box329.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box329.Height = 0.4166667!
        Me.Box329.Left = 2.916667!
        Me.Box329.Name = "Box329"
        Me.Box329.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box329.Tag = ""
        Me.Box329.Top = 2.708333!
        Me.Box329.Width = 0.9583333!
        '
        'Box330
        '
        Me.Box330.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box330.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box330.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box330.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box330.Height = 0.4166667!
        Me.Box330.Left = 3.875!
        Me.Box330.Name = "Box330"
        Me.Box330.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box330.Tag = ""
        Me.Box330.Top = 2.708333!
        Me.Box330.Width = 0.9583333!
        '
        'Box331
        '
        Me.Box331.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box331.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box331.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box331.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box331.Height = 0.4166667!
        Me.Box331.Left = 4.833333!
        Me.Box331.Name = "Box331"
        Me.Box331.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box331.Tag = ""
        Me.Box331.Top = 2.708333!
        Me.Box331.Width = 0.9583333!
        '
        'Box332
        '
        Me.Box332.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box332.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box332.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box332.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box332.Height = 0.4166667!
        Me.Box332.Left = 5.791667!
        Me.Box332.Name = "Box332"
        Me.Box332.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box332.Tag = ""
        Me.Box332.Top = 2.708333!
        Me.Box332.Width = 0.9583333!
        '
        'Box333
        '
        Me.Box333.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box333.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box333.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box333.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box333.Height = 0.4166667!
        Me.Box333.Left = 6.75!
        Me.Box333.Name = "Box333"
        Me.Box333.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box333.Tag = ""
        Me.Box333.Top = 2.708333!
        Me.Box333.Width = 0.9583333!
        '
        'Box334
        '
        Me.Box334.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box334.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box334.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box334.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box334.Height = 0.4166667!
        Me.Box334.Left = 1.958333!
        Me.Box334.Name = "Box334"
        Me.Box334.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box334.Tag = ""
        Me.Box334.Top = 3.541667!
        Me.Box334.Width = 0.9583333!
        '
        'Box335
        '
        Me.Box335.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box335.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box335.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box335.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box335.Height = 0.4166667!
        Me.Box335.Left = 2.916667!
        Me.Box335.Name = "Box335"
        Me.Box335.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box335.Tag = ""
        Me.Box335.Top = 3.541667!
        Me.Box335.Width = 0.9583333!
        '
        'Box336
        '
        Me.Box336.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Height = 0.4166667!
        Me.Box336.Left = 3.875!
        Me.Box336.Name = "Box336"
        Me.Box336.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box336.Tag = ""
        Me.Box336.Top = 3.541667!
        Me.Box336.Width = 0.9583333!
        '
        'Box337
        '
        Me.Box337.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box337.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box337.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box337.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box337.Height = 0.4166667!
        Me.Box337.Left = 4.833333!
        Me.Box337.Name = "Box337"
        Me.Box337.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box337.Tag = ""
        Me.Box337.Top = 3.541667!
        Me.Box337.Width = 0.9583333!
        '
        'Box338
        '
        Me.Box338.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box338.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box338.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box338.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box338.Height = 0.4166667!
        Me.Box338.Left = 5.791667!
        Me.Box338.Name = "Box338"
        Me.Box338.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box338.Tag = ""
        Me.Box338.Top = 3.541667!
        Me.Box338.Width = 0.9583333!
        '
        'Box339
        '
        Me.Box339.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box339.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box339.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box339.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box339.Height = 0.4166667!
        Me.Box339.Left = 6.75!
        Me.Box339.Name = "Box339"
        Me.Box339.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box339.Tag = ""
        Me.Box339.Top = 3.541667!
        Me.Box339.Width = 0.9583333!
        '
        'Box340
        '
        Me.Box340.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box340.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box340.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box340.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box340.Height = 0.4166667!
        Me.Box340.Left = 1.958333!
        Me.Box340.Name = "Box340"
        Me.Box340.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box340.Tag = ""
        Me.Box340.Top = 4.375!
        Me.Box340.Width = 0.9583333!
        '
        'Box341
        '
        Me.Box341.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box341.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box341.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box341.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box341.Height = 0.4166667!
        Me.Box341.Left = 2.916667!
        Me.Box341.Name = "Box341"
        Me.Box341.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box341.Tag = ""
        Me.Box341.Top = 4.375!
        Me.Box341.Width = 0.9583333!
        '
        'Box342
        '
        Me.Box342.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box342.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box342.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box342.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box342.Height = 0.4166667!
        Me.Box342.Left = 3.875!
        Me.Box342.Name = "Box342"
        Me.Box342.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box342.Tag = ""
        Me.Box342.Top = 4.375!
        Me.Box342.Width = 0.9583333!
        '
        'Box343
        '
        Me.Box343.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box343.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box343.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box343.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box343.Height = 0.4166667!
        Me.Box343.Left = 4.833333!
        Me.Box343.Name = "Box343"
        Me.Box343.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box343.Tag = ""
        Me.Box343.Top = 4.375!
        Me.Box343.Width = 0.9583333!
        '
        'Box344
        '
        Me.Box344.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box344.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box344.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box344.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box344.Height = 0.4166667!
        Me.Box344.Left = 5.791667!
        Me.Box344.Name = "Box344"
        Me.Box344.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box344.Tag = ""
        Me.Box344.Top = 4.375!
        Me.Box344.Width = 0.9583333!
        '
        'Box345
        '
        Me.Box345.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box345.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box345.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box345.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box345.Height = 0.4166667!
        Me.Box345.Left = 6.75!
        Me.Box345.Name = "Box345"
        Me.Box345.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box345.Tag = ""
        Me.Box345.Top = 4.375!
        Me.Box345.Width = 0.9583333!
        '
        'Box346
        '
        Me.Box346.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box346.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box346.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box346.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box346.Height = 0.4166667!
        Me.Box346.Left = 1.958333!
        Me.Box346.Name = "Box346"
        Me.Box346.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box346.Tag = ""
        Me.Box346.Top = 5.208333!
        Me.Box346.Width = 0.9583333!
        '
        'Box347
        '
        Me.Box347.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box347.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box347.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box347.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box347.Height = 0.4166667!
        Me.Box347.Left = 2.916667!
        Me.Box347.Name = "Box347"
        Me.Box347.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box347.Tag = ""
        Me.Box347.Top = 5.208333!
        Me.Box347.Width = 0.9583333!
        '
        'Box348
        '
        Me.Box348.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box348.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box348.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box348.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box348.Height = 0.4166667!
        Me.Box348.Left = 3.875!
        Me.Box348.Name = "Box348"
        Me.Box348.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box348.Tag = ""
        Me.Box348.Top = 5.208333!
        Me.Box348.Width = 0.9583333!
        '
        'Box349
        '
        Me.Box349.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box349.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box349.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box349.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box349.Height = 0.4166667!
        Me.Box349.Left = 4.833333!
        Me.Box349.Name = "Box349"
        Me.Box349.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box349.Tag = ""
        Me.Box349.Top = 5.208333!
        Me.Box349.Width = 0.9583333!
        '
        'Box350
        '
        Me.Box350.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box350.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box350.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box350.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box350.Height = 0.4166667!
        Me.Box350.Left = 5.791667!
        Me.Box350.Name = "Box350"
        Me.Box350.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box350.Tag = ""
        Me.Box350.Top = 5.208333!
        Me.Box350.Width = 0.9583333!
        '
        'Box351
        '
        Me.Box351.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box351.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box351.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box351.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box351.Height = 0.4166667!
        Me.Box351.Left = 6.75!
        Me.Box351.Name = "Box351"
        Me.Box351.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box351.Tag = ""
        Me.Box351.Top = 5.208333!
        Me.Box351.Width = 0.9583333!
        '
        'txtAgency
        '
        Me.txtAgency.Height = 0.1666667!
        Me.txtAgency.Left = 1.0!
        Me.txtAgency.Name = "txtAgency"
        Me.txtAgency.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgency.Tag = ""
        Me.txtAgency.Text = Nothing
        Me.txtAgency.Top = 0.2083333!
        Me.txtAgency.Visible = False
        Me.txtAgency.Width = 2.0!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 1.0!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = Nothing
        Me.txtAgencyAddress.Top = 0.375!
        Me.txtAgencyAddress.Visible = False
        Me.txtAgencyAddress.Width = 2.0!
        '
        'txtAgencyCityStZip
        '
        Me.txtAgencyCityStZip.Height = 0.1666667!
        Me.txtAgencyCityStZip.Left = 1.0!
        Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
        Me.txtAgencyCityStZip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyCityStZip.Tag = ""
        Me.txtAgencyCityStZip.Text = Nothing
        Me.txtAgencyCityStZip.Top = 0.5416667!
        Me.txtAgencyCityStZip.Visible = False
        Me.txtAgencyCityStZip.Width = 2.0!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 1.0!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = Nothing
        Me.txtAgencyPhone.Top = 0.7083333!
        Me.txtAgencyPhone.Visible = False
        Me.txtAgencyPhone.Width = 2.0!
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.2083333!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 4.0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "ENROLLMENT/ATTENDANCE AGREEMENT"
        Me.lblTitle.Top = 0.2083333!
        Me.lblTitle.Width = 3.666667!
        '
        'lblPeriod
        '
        Me.lblPeriod.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPeriod.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPeriod.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPeriod.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPeriod.Height = 0.2083333!
        Me.lblPeriod.HyperLink = Nothing
        Me.lblPeriod.Left = 7.791667!
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Style = "color: Black; font-weight: bold; text-align: right"
        Me.lblPeriod.Tag = ""
        Me.lblPeriod.Text = "FOR PERIOD:"
    End Sub

End Class
