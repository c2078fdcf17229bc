Partial Public Class AttendanceSheetReport_ZENLELIX
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.BoxF5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF5.Height = 0.4166667!
        Me.BoxF5.Left = 4.833333!
        Me.BoxF5.Name = "BoxF5"
        Me.BoxF5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxF5.Tag = ""
        Me.BoxF5.Top = 5.760333!
        Me.BoxF5.Width = 0.9583333!
        '
        'BoxF6
        '
        Me.BoxF6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF6.Height = 0.4166667!
        Me.BoxF6.Left = 5.791667!
        Me.BoxF6.Name = "BoxF6"
        Me.BoxF6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxF6.Tag = ""
        Me.BoxF6.Top = 5.760333!
        Me.BoxF6.Width = 0.9583333!
        '
        'BoxF7
        '
        Me.BoxF7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxF7.Height = 0.4166667!
        Me.BoxF7.Left = 6.75!
        Me.BoxF7.Name = "BoxF7"
        Me.BoxF7.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxF7.Tag = ""
        Me.BoxF7.Top = 5.760333!
        Me.BoxF7.Width = 0.9583333!
        '
        'BoxE1
        '
        Me.BoxE1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE1.Height = 0.4166667!
        Me.BoxE1.Left = 1.0!
        Me.BoxE1.Name = "BoxE1"
        Me.BoxE1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxE1.Tag = ""
        Me.BoxE1.Top = 4.927!
        Me.BoxE1.Width = 0.9583333!
        '
        'BoxD1
        '
        Me.BoxD1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD1.Height = 0.4166667!
        Me.BoxD1.Left = 1.0!
        Me.BoxD1.Name = "BoxD1"
        Me.BoxD1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxD1.Tag = ""
        Me.BoxD1.Top = 4.093667!
        Me.BoxD1.Width = 0.9583333!
        '
        'BoxC1
        '
        Me.BoxC1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC1.Height = 0.4166667!
        Me.BoxC1.Left = 1.0!
        Me.BoxC1.Name = "BoxC1"
        Me.BoxC1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxC1.Tag = ""
        Me.BoxC1.Top = 3.260333!
        Me.BoxC1.Width = 0.9583333!
        '
        'BoxB1
        '
        Me.BoxB1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB1.Height = 0.4166667!
        Me.BoxB1.Left = 1.0!
        Me.BoxB1.Name = "BoxB1"
        Me.BoxB1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxB1.Tag = ""
        Me.BoxB1.Top = 2.427!
        Me.BoxB1.Width = 0.9583333!
        '
        'BoxA1
        '
        Me.BoxA1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA1.Height = 0.4166667!
        Me.BoxA1.Left = 1.0!
        Me.BoxA1.Name = "BoxA1"
        Me.BoxA1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxA1.Tag = ""
        Me.BoxA1.Top = 1.593667!
        Me.BoxA1.Width = 0.9583333!
        '
        'BoxA2
        '
        Me.BoxA2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA2.Height = 0.4166667!
        Me.BoxA2.Left = 1.958333!
        Me.BoxA2.Name = "BoxA2"
        Me.BoxA2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxA2.Tag = ""
        Me.BoxA2.Top = 1.593667!
        Me.BoxA2.Width = 0.9583333!
        '
        'BoxA3
        '
        Me.BoxA3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA3.Height = 0.4166667!
        Me.BoxA3.Left = 2.916667!
        Me.BoxA3.Name = "BoxA3"
        Me.BoxA3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxA3.Tag = ""
        Me.BoxA3.Top = 1.593667!
        Me.BoxA3.Width = 0.9583333!
        '
        'BoxA5
        '
        Me.BoxA5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA5.Height = 0.4166667!
        Me.BoxA5.Left = 4.833333!
        Me.BoxA5.Name = "BoxA5"
        Me.BoxA5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxA5.Tag = ""
        Me.BoxA5.Top = 1.593667!
        Me.BoxA5.Width = 0.9583333!
        '
        'BoxA6
        '
        Me.BoxA6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA6.Height = 0.4166667!
        Me.BoxA6.Left = 5.791667!
        Me.BoxA6.Name = "BoxA6"
        Me.BoxA6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxA6.Tag = ""
        Me.BoxA6.Top = 1.593667!
        Me.BoxA6.Width = 0.9583333!
        '
        'BoxA7
        '
        Me.BoxA7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA7.Height = 0.4166667!
        Me.BoxA7.Left = 6.75!
        Me.BoxA7.Name = "BoxA7"
        Me.BoxA7.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxA7.Tag = ""
        Me.BoxA7.Top = 1.593667!
        Me.BoxA7.Width = 0.9583333!
        '
        'BoxB2
        '
        Me.BoxB2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB2.Height = 0.4166667!
        Me.BoxB2.Left = 1.958333!
        Me.BoxB2.Name = "BoxB2"
        Me.BoxB2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxB2.Tag = ""
        Me.BoxB2.Top = 2.427!
        Me.BoxB2.Width = 0.9583333!
        '
        'BoxB3
        '
        Me.BoxB3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB3.Height = 0.4166667!
        Me.BoxB3.Left = 2.916667!
        Me.BoxB3.Name = "BoxB3"
        Me.BoxB3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxB3.Tag = ""
        Me.BoxB3.Top = 2.427!
        Me.BoxB3.Width = 0.9583333!
        '
        'BoxB4
        '
        Me.BoxB4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB4.Height = 0.4166667!
        Me.BoxB4.Left = 3.875!
        Me.BoxB4.Name = "BoxB4"
        Me.BoxB4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxB4.Tag = ""
        Me.BoxB4.Top = 2.427!
        Me.BoxB4.Width = 0.9583333!
        '
        'BoxB5
        '
        Me.BoxB5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB5.Height = 0.4166667!
        Me.BoxB5.Left = 4.833333!
        Me.BoxB5.Name = "BoxB5"
        Me.BoxB5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxB5.Tag = ""
        Me.BoxB5.Top = 2.427!
        Me.BoxB5.Width = 0.9583333!
        '
        'BoxB6
        '
        Me.BoxB6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB6.Height = 0.4166667!
        Me.BoxB6.Left = 5.791667!
        Me.BoxB6.Name = "BoxB6"
        Me.BoxB6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxB6.Tag = ""
        Me.BoxB6.Top = 2.427!
        Me.BoxB6.Width = 0.9583333!
        '
        'BoxB7
        '
        Me.BoxB7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxB7.Height = 0.4166667!
        Me.BoxB7.Left = 6.75!
        Me.BoxB7.Name = "BoxB7"
        Me.BoxB7.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxB7.Tag = ""
        Me.BoxB7.Top = 2.427!
        Me.BoxB7.Width = 0.9583333!
        '
        'BoxC2
        '
        Me.BoxC2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC2.Height = 0.4166667!
        Me.BoxC2.Left = 1.958333!
        Me.BoxC2.Name = "BoxC2"
        Me.BoxC2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxC2.Tag = ""
        Me.BoxC2.Top = 3.260333!
        Me.BoxC2.Width = 0.9583333!
        '
        'BoxC3
        '
        Me.BoxC3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC3.Height = 0.4166667!
        Me.BoxC3.Left = 2.916667!
        Me.BoxC3.Name = "BoxC3"
        Me.BoxC3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxC3.Tag = ""
        Me.BoxC3.Top = 3.260333!
        Me.BoxC3.Width = 0.9583333!
        '
        'BoxC4
        '
        Me.BoxC4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC4.Height = 0.4166667!
        Me.BoxC4.Left = 3.875!
        Me.BoxC4.Name = "BoxC4"
        Me.BoxC4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxC4.Tag = ""
        Me.BoxC4.Top = 3.260333!
        Me.BoxC4.Width = 0.9583333!
        '
        'BoxC5
        '
        Me.BoxC5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC5.Height = 0.4166667!
        Me.BoxC5.Left = 4.833333!
        Me.BoxC5.Name = "BoxC5"
        Me.BoxC5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxC5.Tag = ""
        Me.BoxC5.Top = 3.260333!
        Me.BoxC5.Width = 0.9583333!
        '
        'BoxC6
        '
        Me.BoxC6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC6.Height = 0.4166667!
        Me.BoxC6.Left = 5.791667!
        Me.BoxC6.Name = "BoxC6"
        Me.BoxC6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxC6.Tag = ""
        Me.BoxC6.Top = 3.260333!
        Me.BoxC6.Width = 0.9583333!
        '
        'BoxC7
        '
        Me.BoxC7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxC7.Height = 0.4166667!
        Me.BoxC7.Left = 6.75!
        Me.BoxC7.Name = "BoxC7"
        Me.BoxC7.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxC7.Tag = ""
        Me.BoxC7.Top = 3.260333!
        Me.BoxC7.Width = 0.9583333!
        '
        'BoxD2
        '
        Me.BoxD2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD2.Height = 0.4166667!
        Me.BoxD2.Left = 1.958333!
        Me.BoxD2.Name = "BoxD2"
        Me.BoxD2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxD2.Tag = ""
        Me.BoxD2.Top = 4.093667!
        Me.BoxD2.Width = 0.9583333!
        '
        'BoxD3
        '
        Me.BoxD3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD3.Height = 0.4166667!
        Me.BoxD3.Left = 2.916667!
        Me.BoxD3.Name = "BoxD3"
        Me.BoxD3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxD3.Tag = ""
        Me.BoxD3.Top = 4.093667!
        Me.BoxD3.Width = 0.9583333!
        '
        'BoxD4
        '
        Me.BoxD4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD4.Height = 0.4166667!
        Me.BoxD4.Left = 3.875!
        Me.BoxD4.Name = "BoxD4"
        Me.BoxD4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxD4.Tag = ""
        Me.BoxD4.Top = 4.093667!
        Me.BoxD4.Width = 0.9583333!
        '
        'BoxD5
        '
        Me.BoxD5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD5.Height = 0.4166667!
        Me.BoxD5.Left = 4.833333!
        Me.BoxD5.Name = "BoxD5"
        Me.BoxD5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxD5.Tag = ""
        Me.BoxD5.Top = 4.093667!
        Me.BoxD5.Width = 0.9583333!
        '
        'BoxD6
        '
        Me.BoxD6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD6.Height = 0.4166667!
        Me.BoxD6.Left = 5.791667!
        Me.BoxD6.Name = "BoxD6"
        Me.BoxD6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxD6.Tag = ""
        Me.BoxD6.Top = 4.093667!
        Me.BoxD6.Width = 0.9583333!
        '
        'BoxD7
        '
        Me.BoxD7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxD7.Height = 0.4166667!
        Me.BoxD7.Left = 6.75!
        Me.BoxD7.Name = "BoxD7"
        Me.BoxD7.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxD7.Tag = ""
        Me.BoxD7.Top = 4.093667!
        Me.BoxD7.Width = 0.9583333!
        '
        'BoxE2
        '
        Me.BoxE2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE2.Height = 0.4166667!
        Me.BoxE2.Left = 1.958333!
        Me.BoxE2.Name = "BoxE2"
        Me.BoxE2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxE2.Tag = ""
        Me.BoxE2.Top = 4.927!
        Me.BoxE2.Width = 0.9583333!
        '
        'BoxE3
        '
        Me.BoxE3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE3.Height = 0.4166667!
        Me.BoxE3.Left = 2.916667!
        Me.BoxE3.Name = "BoxE3"
        Me.BoxE3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxE3.Tag = ""
        Me.BoxE3.Top = 4.927!
        Me.BoxE3.Width = 0.9583333!
        '
        'BoxE4
        '
        Me.BoxE4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE4.Height = 0.4166667!
        Me.BoxE4.Left = 3.875!
        Me.BoxE4.Name = "BoxE4"
        Me.BoxE4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxE4.Tag = ""
        Me.BoxE4.Top = 4.927!
        Me.BoxE4.Width = 0.9583333!
        '
        'BoxE5
        '
        Me.BoxE5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE5.Height = 0.4166667!
        Me.BoxE5.Left = 4.833333!
        Me.BoxE5.Name = "BoxE5"
        Me.BoxE5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxE5.Tag = ""
        Me.BoxE5.Top = 4.927!
        Me.BoxE5.Width = 0.9583333!
        '
        'BoxE6
        '
        Me.BoxE6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE6.Height = 0.4166667!
        Me.BoxE6.Left = 5.791667!
        Me.BoxE6.Name = "BoxE6"
        Me.BoxE6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxE6.Tag = ""
        Me.BoxE6.Top = 4.927!
        Me.BoxE6.Width = 0.9583333!
        '
        'BoxE7
        '
        Me.BoxE7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxE7.Height = 0.4166667!
        Me.BoxE7.Left = 6.75!
        Me.BoxE7.Name = "BoxE7"
        Me.BoxE7.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxE7.Tag = ""
        Me.BoxE7.Top = 4.927!
        Me.BoxE7.Width = 0.9583333!
        '
        'Label352
        '
        Me.Label352.Height = 0.1979167!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 7.791667!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label352.Tag = ""
        Me.Label352.Text = "Total Payment Requested:"
        Me.Label352.Top = 5.031167!
        Me.Label352.Width = 1.791667!
        '
        'Label353
        '
        Me.Label353.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Height = 0.4479167!
        Me.Label353.HyperLink = Nothing
        Me.Label353.Left = 7.791667!
        Me.Label353.Name = "Label353"
        Me.Label353.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label353.Tag = ""
        Me.Label353.Text = "Total Actual Hours:"
        Me.Label353.Top = 4.58325!
        Me.Label353.Width = 2.583333!
        '
        'Label128
        '
        Me.Label128.Height = 0.1666667!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 7.875!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label128.Tag = ""
        Me.Label128.Text = "PROVIDER COMMENTS"
        Me.Label128.Top = 5.927!
        Me.Label128.Width = 2.375!
        '
        'txtMemo
        '
        Me.txtMemo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Height = 0.7291667!
        Me.txtMemo.Left = 7.791667!
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtMemo.Tag = ""
        Me.txtMemo.Text = Nothing
        Me.txtMemo.Top = 7.041583!
        Me.txtMemo.Width = 2.583333!
        '
        'Label359
        '
        Me.Label359.Height = 0.1666667!
        Me.Label359.HyperLink = Nothing
        Me.Label359.Left = 7.916667!
        Me.Label359.Name = "Label359"
        Me.Label359.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label359.Tag = ""
        Me.Label359.Text = "AGENCY ACCEPTANCE"
        Me.Label359.Top = 6.854083!
        Me.Label359.Width = 2.25!
        '
        'Box363
        '
        Me.Box363.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box363.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box363.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box363.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box363.Height = 0.2083333!
        Me.Box363.Left = 7.791667!
        Me.Box363.Name = "Box363"
        Me.Box363.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box363.Tag = ""
        Me.Box363.Top = 6.83325!
        Me.Box363.Width = 2.583333!
        '
        'BoxA4
        '
        Me.BoxA4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.BoxA4.Height = 0.4166667!
        Me.BoxA4.Left = 3.875!
        Me.BoxA4.Name = "BoxA4"
        Me.BoxA4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.BoxA4.Tag = ""
        Me.BoxA4.Top = 1.593667!
        Me.BoxA4.Width = 0.9583333!
        '
        'lblVariable
        '
        Me.lblVariable.Height = 0.2291667!
        Me.lblVariable.HyperLink = Nothing
        Me.lblVariable.Left = 7.791667!
        Me.lblVariable.Name = "lblVariable"
        Me.lblVariable.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
    End Sub

End Class
