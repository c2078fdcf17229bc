Partial Public Class CD9400Report_Large
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Active Report Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Box286
        '
        Me.Box286.Width = 3.458333!
        '
        'Box288
        '
        Me.Box288.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box288.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box288.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box288.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box288.Height = 0.875!
        Me.Box288.Left = 13.91667!
        Me.Box288.Name = "Box288"
        Me.Box288.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box288.Tag = ""
        Me.Box288.Top = 0.2083333!
        Me.Box288.Width = 0.9166667!
        '
        'Box289
        '
        Me.Box289.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box289.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box289.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box289.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box289.Height = 1.083333!
        Me.Box289.Left = 14.83333!
        Me.Box289.Name = "Box289"
        Me.Box289.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box289.Tag = ""
        Me.Box289.Top = 0.2083333!
        Me.Box289.Width = 0.9166667!
        '
        'Box290
        '
        Me.Box290.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box290.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box290.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box290.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box290.Height = 0.875!
        Me.Box290.Left = 15.75!
        Me.Box290.Name = "Box290"
        Me.Box290.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box290.Tag = ""
        Me.Box290.Top = 0.2083333!
        Me.Box290.Width = 0.7083333!
        '
        'Label291
        '
        Me.Label291.Height = 0.1666667!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 13.04167!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label291.Tag = ""
        Me.Label291.Text = "Subsidized"
        Me.Label291.Top = 0.25!
        Me.Label291.Width = 0.8333333!
        '
        'Label292
        '
        Me.Label292.Height = 0.1666667!
        Me.Label292.HyperLink = Nothing
        Me.Label292.Left = 13.95833!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label292.Tag = ""
        Me.Label292.Text = "Other"
        Me.Label292.Top = 0.25!
        Me.Label292.Width = 0.8333333!
        '
        'Label293
        '
        Me.Label293.Height = 0.1666667!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 14.875!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label293.Tag = ""
        Me.Label293.Text = "Total deposit"
        Me.Label293.Top = 0.25!
        Me.Label293.Width = 0.8333333!
        '
        'Label294
        '
        Me.Label294.Height = 0.1666667!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 15.79167!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label294.Tag = ""
        Me.Label294.Text = "Date"
        Me.Label294.Top = 0.25!
        Me.Label294.Width = 0.625!
        '
        'Line295
        '
        Me.Line295.Height = 0.0!
        Me.Line295.Left = 13.0!
        Me.Line295.LineWeight = 0.0!
        Me.Line295.Name = "Line295"
        Me.Line295.Tag = ""
        Me.Line295.Top = 0.4166667!
        Me.Line295.Width = 3.45833!
        Me.Line295.X1 = 13.0!
        Me.Line295.X2 = 16.45833!
        Me.Line295.Y1 = 0.4166667!
        Me.Line295.Y2 = 0.4166667!
        '
        'Line296
        '
        Me.Line296.Height = 0.0!
        Me.Line296.Left = 13.0!
        Me.Line296.LineWeight = 0.0!
        Me.Line296.Name = "Line296"
        Me.Line296.Tag = ""
        Me.Line296.Top = 0.5833333!
        Me.Line296.Width = 3.45833!
        Me.Line296.X1 = 13.0!
        Me.Line296.X2 = 16.45833!
        Me.Line296.Y1 = 0.5833333!
        Me.Line296.Y2 = 0.5833333!
        '
        'Line297
        '
        Me.Line297.Height = 0.0!
        Me.Line297.Left = 13.0!
        Me.Line297.LineWeight = 0.0!
        Me.Line297.Name = "Line297"
        Me.Line297.Tag = ""
        Me.Line297.Top = 0.75!
        Me.Line297.Width = 3.45833!
        Me.Line297.X1 = 13.0!
        Me.Line297.X2 = 16.45833!
        Me.Line297.Y1 = 0.75!
        Me.Line297.Y2 = 0.75!
        '
        'Line298
        '
        Me.Line298.Height = 0.0!
        Me.Line298.Left = 13.0!
        Me.Line298.LineWeight = 0.0!
        Me.Line298.Name = "Line298"
        Me.Line298.Tag = ""
        Me.Line298.Top = 0.9166667!
        Me.Line298.Width = 3.45833!
        Me.Line298.X1 = 13.0!
        Me.Line298.X2 = 16.45833!
        Me.Line298.Y1 = 0.9166667!
        Me.Line298.Y2 = 0.9166667!
        '
        'Line299
        '
        Me.Line299.Height = 0.0!
        Me.Line299.Left = 13.0!
        Me.Line299.LineWeight = 0.0!
        Me.Line299.Name = "Line299"
        Me.Line299.Tag = ""
        Me.Line299.Top = 1.083333!
        Me.Line299.Width = 3.45833!
        Me.Line299.X1 = 13.0!
        Me.Line299.X2 = 16.45833!
        Me.Line299.Y1 = 1.083333!
        Me.Line299.Y2 = 1.083333!
        '
        'Label300
        '
        Me.Label300.Height = 0.1666667!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 13.45833!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Total monthly deposit"
        Me.Label300.Top = 1.125!
        Me.Label300.Width = 1.333333!
        '
        'Line301
        '
        Me.Line301.Height = 0.6666663!
        Me.Line301.Left = 13.70833!
        Me.Line301.LineWeight = 0.0!
        Me.Line301.Name = "Line301"
        Me.Line301.Tag = ""
        Me.Line301.Top = 0.4166667!
        Me.Line301.Width = 0.0!
        Me.Line301.X1 = 13.70833!
        Me.Line301.X2 = 13.70833!
        Me.Line301.Y1 = 0.4166667!
        Me.Line301.Y2 = 1.083333!
        '
        'Line302
        '
        Me.Line302.Height = 0.6666663!
        Me.Line302.Left = 14.625!
        Me.Line302.LineWeight = 0.0!
        Me.Line302.Name = "Line302"
        Me.Line302.Tag = ""
        Me.Line302.Top = 0.4166667!
        Me.Line302.Width = 0.0!
        Me.Line302.X1 = 14.625!
        Me.Line302.X2 = 14.625!
        Me.Line302.Y1 = 0.4166667!
        Me.Line302.Y2 = 1.083333!
        '
        'Line303
        '
        Me.Line303.Height = 0.8750003!
        Me.Line303.Left = 15.54167!
        Me.Line303.LineWeight = 0.0!
        Me.Line303.Name = "Line303"
        Me.Line303.Tag = ""
        Me.Line303.Top = 0.4166667!
        Me.Line303.Width = 0.0!
        Me.Line303.X1 = 15.54167!
        Me.Line303.X2 = 15.54167!
        Me.Line303.Y1 = 0.4166667!
        Me.Line303.Y2 = 1.291667!
        '
        'Label278
        '
        Me.Label278.Height = 0.1666667!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 0.04166667!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label278.Tag = ""
        Me.Label278.Text = "Agency"
        Me.Label278.Top = 1.208333!
        Me.Label278.Width = 0.4583333!
        '
        'Label279
        '
        Me.Label279.Height = 0.1666667!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.04166667!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = "Site"
        Me.Label279.Top = 1.416667!
        Me.Label279.Width = 0.4583333!
        '
        'Label280
        '
        Me.Label280.Height = 0.1666667!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 0.04166667!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label280.Tag = ""
        Me.Label280.Text = "Month"
        Me.Label280.Top = 1.625!
        Me.Label280.Width = 0.4583333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape2, Me.TextBox65, Me.gtSun1, Me.gtMon1, Me.gtTue1, Me.gtWed1, Me.gtThu1, Me.gtFri1, Me.gtSat1, Me.gtSun2, Me.gtMon2, Me.gtTue2, Me.gtWed2, Me.gtThu2, Me.gtFri2, Me.gtSat2, Me.gtSun3, Me.gtMon3, Me.gtTue3, Me.gtWed3, Me.gtThu3, Me.gtFri3, Me.gtSat3, Me.gtSun4, Me.gtMon4, Me.gtTue4, Me.gtWed4, Me.gtThu4, Me.gtFri4, Me.gtSat4, Me.gtSun5, Me.gtMon5, Me.gtTue5, Me.gtWed5, Me.gtThu5, Me.gtFri5, Me.gtSat5, Me.gtSun6, Me.gtMon6, Me.gtTue6, Me.gtWed6, Me.gtThu6, Me.gtFri6, Me.gtSat6, Me.Line1, Me.Line2, Me.Line3, Me.txtGrandTotalDaysOfAtt})
        Me.ReportFooter.Height = 0.3979167!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Shape2.Height = 0.369!
        Me.Shape2.Left = 0.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Top = 0.0!
        Me.Shape2.Width = 16.417!
        '
        'TextBox65
        '
        Me.TextBox65.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox65.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox65.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox65.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox65.Height = 0.356!
        Me.TextBox65.Left = 0.0!
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: left"
        Me.TextBox65.Tag = ""
        Me.TextBox65.Text = " Total Present Days"
        Me.TextBox65.Top = 0.0!
        Me.TextBox65.Width = 1.25!
        '
        'gtSun1
        '
        Me.gtSun1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun1.Height = 0.356!
        Me.gtSun1.Left = 2.208!
        Me.gtSun1.Name = "gtSun1"
        Me.gtSun1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtSun1.Tag = ""
        Me.gtSun1.Text = "Sun1"
        Me.gtSun1.Top = 0.0!
        Me.gtSun1.Width = 0.125!
        '
        'gtMon1
        '
        Me.gtMon1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon1.Height = 0.356!
        Me.gtMon1.Left = 2.333!
        Me.gtMon1.Name = "gtMon1"
        Me.gtMon1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtMon1.Tag = ""
        Me.gtMon1.Text = "Mon1"
        Me.gtMon1.Top = 0.0!
        Me.gtMon1.Width = 0.125!
        '
        'gtTue1
        '
        Me.gtTue1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue1.Height = 0.356!
        Me.gtTue1.Left = 2.458!
        Me.gtTue1.Name = "gtTue1"
        Me.gtTue1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtTue1.Tag = ""
        Me.gtTue1.Text = "Tue1"
        Me.gtTue1.Top = 0.0!
        Me.gtTue1.Width = 0.125!
        '
        'gtWed1
        '
        Me.gtWed1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed1.Height = 0.356!
        Me.gtWed1.Left = 2.583!
        Me.gtWed1.Name = "gtWed1"
        Me.gtWed1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtWed1.Tag = ""
        Me.gtWed1.Text = "Wednesday1"
        Me.gtWed1.Top = 0.0!
        Me.gtWed1.Width = 0.125!
        '
        'gtThu1
        '
        Me.gtThu1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu1.Height = 0.356!
        Me.gtThu1.Left = 2.708!
        Me.gtThu1.Name = "gtThu1"
        Me.gtThu1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtThu1.Tag = ""
        Me.gtThu1.Text = "Thu1"
        Me.gtThu1.Top = 0.0!
        Me.gtThu1.Width = 0.125!
        '
        'gtFri1
        '
        Me.gtFri1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri1.Height = 0.356!
        Me.gtFri1.Left = 2.833!
        Me.gtFri1.Name = "gtFri1"
        Me.gtFri1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtFri1.Tag = ""
        Me.gtFri1.Text = "Fri1"
        Me.gtFri1.Top = 0.0!
        Me.gtFri1.Width = 0.125!
        '
        'gtSat1
        '
        Me.gtSat1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat1.Height = 0.356!
        Me.gtSat1.Left = 2.958!
        Me.gtSat1.Name = "gtSat1"
        Me.gtSat1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtSat1.Tag = ""
        Me.gtSat1.Text = "Sat1"
        Me.gtSat1.Top = 0.0!
        Me.gtSat1.Width = 0.125!
        '
        'gtSun2
        '
        Me.gtSun2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun2.Height = 0.356!
        Me.gtSun2.Left = 4.167!
        Me.gtSun2.Name = "gtSun2"
        Me.gtSun2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtSun2.Tag = ""
        Me.gtSun2.Text = "Sun1"
        Me.gtSun2.Top = 0.0!
        Me.gtSun2.Width = 0.125!
        '
        'gtMon2
        '
        Me.gtMon2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon2.Height = 0.356!
        Me.gtMon2.Left = 4.292!
        Me.gtMon2.Name = "gtMon2"
        Me.gtMon2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtMon2.Tag = ""
        Me.gtMon2.Text = "Mon1"
        Me.gtMon2.Top = 0.0!
        Me.gtMon2.Width = 0.125!
        '
        'gtTue2
        '
        Me.gtTue2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue2.Height = 0.356!
        Me.gtTue2.Left = 4.417!
        Me.gtTue2.Name = "gtTue2"
        Me.gtTue2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtTue2.Tag = ""
        Me.gtTue2.Text = "Tue1"
        Me.gtTue2.Top = 0.0!
        Me.gtTue2.Width = 0.125!
        '
        'gtWed2
        '
        Me.gtWed2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed2.Height = 0.356!
        Me.gtWed2.Left = 4.542!
        Me.gtWed2.Name = "gtWed2"
        Me.gtWed2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtWed2.Tag = ""
        Me.gtWed2.Text = "Wednesday1"
        Me.gtWed2.Top = 0.0!
        Me.gtWed2.Width = 0.125!
        '
        'gtThu2
        '
        Me.gtThu2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu2.Height = 0.356!
        Me.gtThu2.Left = 4.667!
        Me.gtThu2.Name = "gtThu2"
        Me.gtThu2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtThu2.Tag = ""
        Me.gtThu2.Text = "Thu1"
        Me.gtThu2.Top = 0.0!
        Me.gtThu2.Width = 0.125!
        '
        'gtFri2
        '
        Me.gtFri2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri2.Height = 0.356!
        Me.gtFri2.Left = 4.792!
        Me.gtFri2.Name = "gtFri2"
        Me.gtFri2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtFri2.Tag = ""
        Me.gtFri2.Text = "Fri1"
        Me.gtFri2.Top = 0.0!
        Me.gtFri2.Width = 0.125!
        '
        'gtSat2
        '
        Me.gtSat2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat2.Height = 0.356!
        Me.gtSat2.Left = 4.917!
        Me.gtSat2.Name = "gtSat2"
        Me.gtSat2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtSat2.Tag = ""
        Me.gtSat2.Text = "Sat1"
        Me.gtSat2.Top = 0.0!
        Me.gtSat2.Width = 0.125!
        '
        'gtSun3
        '
        Me.gtSun3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun3.Height = 0.356!
        Me.gtSun3.Left = 6.125!
        Me.gtSun3.Name = "gtSun3"
        Me.gtSun3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtSun3.Tag = ""
        Me.gtSun3.Text = "Sun1"
        Me.gtSun3.Top = 0.0!
        Me.gtSun3.Width = 0.125!
        '
        'gtMon3
        '
        Me.gtMon3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon3.Height = 0.356!
        Me.gtMon3.Left = 6.25!
        Me.gtMon3.Name = "gtMon3"
        Me.gtMon3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtMon3.Tag = ""
        Me.gtMon3.Text = "Mon1"
        Me.gtMon3.Top = 0.0!
        Me.gtMon3.Width = 0.125!
        '
        'gtTue3
        '
        Me.gtTue3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue3.Height = 0.356!
        Me.gtTue3.Left = 6.375!
        Me.gtTue3.Name = "gtTue3"
        Me.gtTue3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtTue3.Tag = ""
        Me.gtTue3.Text = "Tue1"
        Me.gtTue3.Top = 0.0!
        Me.gtTue3.Width = 0.125!
        '
        'gtWed3
        '
        Me.gtWed3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed3.Height = 0.356!
        Me.gtWed3.Left = 6.5!
        Me.gtWed3.Name = "gtWed3"
        Me.gtWed3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtWed3.Tag = ""
        Me.gtWed3.Text = "Wednesday1"
        Me.gtWed3.Top = 0.0!
        Me.gtWed3.Width = 0.125!
        '
        'gtThu3
        '
        Me.gtThu3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu3.Height = 0.356!
        Me.gtThu3.Left = 6.625!
        Me.gtThu3.Name = "gtThu3"
        Me.gtThu3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtThu3.Tag = ""
        Me.gtThu3.Text = "Thu1"
        Me.gtThu3.Top = 0.0!
        Me.gtThu3.Width = 0.125!
        '
        'gtFri3
        '
        Me.gtFri3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri3.Height = 0.356!
        Me.gtFri3.Left = 6.75!
        Me.gtFri3.Name = "gtFri3"
        Me.gtFri3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtFri3.Tag = ""
        Me.gtFri3.Text = "Fri1"
        Me.gtFri3.Top = 0.0!
        Me.gtFri3.Width = 0.125!
        '
        'gtSat3
        '
        Me.gtSat3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat3.Height = 0.356!
        Me.gtSat3.Left = 6.875!
        Me.gtSat3.Name = "gtSat3"
        Me.gtSat3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtSat3.Tag = ""
        Me.gtSat3.Text = "Sat1"
        Me.gtSat3.Top = 0.0!
        Me.gtSat3.Width = 0.125!
        '
        'gtSun4
        '
        Me.gtSun4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun4.Height = 0.356!
        Me.gtSun4.Left = 8.083!
        Me.gtSun4.Name = "gtSun4"
        Me.gtSun4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtSun4.Tag = ""
        Me.gtSun4.Text = "Sun1"
        Me.gtSun4.Top = 0.0!
        Me.gtSun4.Width = 0.125!
        '
        'gtMon4
        '
        Me.gtMon4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon4.Height = 0.356!
        Me.gtMon4.Left = 8.208!
        Me.gtMon4.Name = "gtMon4"
        Me.gtMon4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtMon4.Tag = ""
        Me.gtMon4.Text = "Mon1"
        Me.gtMon4.Top = 0.0!
        Me.gtMon4.Width = 0.125!
        '
        'gtTue4
        '
        Me.gtTue4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue4.Height = 0.356!
        Me.gtTue4.Left = 8.333!
        Me.gtTue4.Name = "gtTue4"
        Me.gtTue4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtTue4.Tag = ""
        Me.gtTue4.Text = "Tue1"
        Me.gtTue4.Top = 0.0!
        Me.gtTue4.Width = 0.125!
        '
        'gtWed4
        '
        Me.gtWed4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed4.Height = 0.356!
        Me.gtWed4.Left = 8.458!
        Me.gtWed4.Name = "gtWed4"
        Me.gtWed4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtWed4.Tag = ""
        Me.gtWed4.Text = "Wednesday1"
        Me.gtWed4.Top = 0.0!
        Me.gtWed4.Width = 0.125!
        '
        'gtThu4
        '
        Me.gtThu4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu4.Height = 0.356!
        Me.gtThu4.Left = 8.583!
        Me.gtThu4.Name = "gtThu4"
        Me.gtThu4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtThu4.Tag = ""
        Me.gtThu4.Text = "Thu1"
        Me.gtThu4.Top = 0.0!
        Me.gtThu4.Width = 0.125!
        '
        'gtFri4
        '
        Me.gtFri4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtFri4.Height = 0.356!
        Me.gtFri4.Left = 8.708!
        Me.gtFri4.Name = "gtFri4"
        Me.gtFri4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtFri4.Tag = ""
        Me.gtFri4.Text = "Fri1"
        Me.gtFri4.Top = 0.0!
        Me.gtFri4.Width = 0.125!
        '
        'gtSat4
        '
        Me.gtSat4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSat4.Height = 0.356!
        Me.gtSat4.Left = 8.833!
        Me.gtSat4.Name = "gtSat4"
        Me.gtSat4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtSat4.Tag = ""
        Me.gtSat4.Text = "Sat1"
        Me.gtSat4.Top = 0.0!
        Me.gtSat4.Width = 0.125!
        '
        'gtSun5
        '
        Me.gtSun5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtSun5.Height = 0.356!
        Me.gtSun5.Left = 10.042!
        Me.gtSun5.Name = "gtSun5"
        Me.gtSun5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtSun5.Tag = ""
        Me.gtSun5.Text = "Sun1"
        Me.gtSun5.Top = 0.0!
        Me.gtSun5.Width = 0.125!
        '
        'gtMon5
        '
        Me.gtMon5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtMon5.Height = 0.356!
        Me.gtMon5.Left = 10.167!
        Me.gtMon5.Name = "gtMon5"
        Me.gtMon5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtMon5.Tag = ""
        Me.gtMon5.Text = "Mon1"
        Me.gtMon5.Top = 0.0!
        Me.gtMon5.Width = 0.125!
        '
        'gtTue5
        '
        Me.gtTue5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtTue5.Height = 0.356!
        Me.gtTue5.Left = 10.292!
        Me.gtTue5.Name = "gtTue5"
        Me.gtTue5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtTue5.Tag = ""
        Me.gtTue5.Text = "Tue1"
        Me.gtTue5.Top = 0.0!
        Me.gtTue5.Width = 0.125!
        '
        'gtWed5
        '
        Me.gtWed5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtWed5.Height = 0.356!
        Me.gtWed5.Left = 10.417!
        Me.gtWed5.Name = "gtWed5"
        Me.gtWed5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.gtWed5.Tag = ""
        Me.gtWed5.Text = "Wednesday1"
        Me.gtWed5.Top = 0.0!
        Me.gtWed5.Width = 0.125!
        '
        'gtThu5
        '
        Me.gtThu5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.gtThu5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub
#End Region

End Class
