Partial Class AttendanceFiscalReport_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceFiscalReport_Detail))
        Me.Line1.Top = 0.0003333241!
        Me.Line1.Width = 9.875!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 9.875!
        Me.Line1.Y1 = 0.0003333241!
        Me.Line1.Y2 = 0.0003333241!
        Me.Shape10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape10.Height = 0.1666667!
        Me.Shape10.Left = 9.25!
        Me.Shape10.Name = "Shape10"
        Me.Shape10.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape10.Tag = ""
        Me.Shape10.Top = 0.09408332!
        Me.Shape10.Width = 0.7083333!
        Me.TextBox12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.DataField = "AdjustedDaysOfEnrollment"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 9.208333!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.TextBox12.SummaryGroup = "Group2_Header"
        Me.TextBox12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox12.Tag = "DisplayAdjustmentFactors=1"
        Me.TextBox12.Text = "AdjustedDaysOfEnrollment"
        Me.TextBox12.Top = 0.05241665!
        Me.TextBox12.Width = 0.7083333!
        Me.Group3_Header.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.TextBox2})
        Me.Group3_Header.DataField = "Group3_ID"
        Me.Group3_Header.Height = 0.208!
        Me.Group3_Header.Name = "Group3_Header"
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.2083333!
        Me.txtProviderName.Left = 0!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0!
        Me.txtProviderName.Width = 10.0!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "Group3_Value"
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Group3_Value"
        Me.TextBox2.Top = 1.490116E-08!
        Me.TextBox2.Width = 10.0!
        '
        'Group3_Footer
        '
        Me.Group3_Footer.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box389, Me.Text390, Me.Box391, Me.Text392, Me.Box393, Me.Text394, Me.Box395, Me.Text396, Me.Box397, Me.Text398, Me.Box399, Me.Text400, Me.Box401, Me.Text402, Me.Box405, Me.Box406, Me.Text407, Me.Label408, Me.txtProviderNameSubtotal, Me.G3_Subtotal, Me.Line438, Me.Box403, Me.Text404})
        Me.Group3_Footer.Height = 0.625!
        Me.Group3_Footer.Name = "Group3_Footer"
        '
        'Box389
        '
        Me.Box389.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box389.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box389.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box389.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box389.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box389.Height = 0.1666667!
        Me.Box389.Left = 2.583333!
        Me.Box389.Name = "Box389"
        Me.Box389.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box389.Tag = ""
        Me.Box389.Top = 0.09408332!
        Me.Box389.Width = 0.7083333!
        '
        'Text390
        '
        Me.Text390.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text390.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text390.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text390.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text390.DataField = "Month1"
        Me.Text390.Height = 0.1666667!
        Me.Text390.Left = 2.541667!
        Me.Text390.Name = "Text390"
        Me.Text390.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text390.SummaryGroup = "Group3_Header"
        Me.Text390.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text390.Tag = ""
        Me.Text390.Text = "Month1"
        Me.Text390.Top = 0.05241665!
        Me.Text390.Width = 0.7083333!
        '
        'Box391
        '
        Me.Box391.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box391.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box391.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box391.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box391.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box391.Height = 0.1666667!
        Me.Box391.Left = 3.416667!
        Me.Box391.Name = "Box391"
        Me.Box391.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box391.Tag = ""
        Me.Box391.Top = 0.09408332!
        Me.Box391.Width = 0.7083333!
        '
        'Text392
        '
        Me.Text392.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text392.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text392.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text392.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text392.DataField = "Month2"
        Me.Text392.Height = 0.1666667!
        Me.Text392.Left = 3.375!
        Me.Text392.Name = "Text392"
        Me.Text392.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text392.SummaryGroup = "Group3_Header"
        Me.Text392.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text392.Tag = ""
        Me.Text392.Text = "Month2"
        Me.Text392.Top = 0.05241665!
        Me.Text392.Width = 0.7083333!
        '
        'Box393
        '
        Me.Box393.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box393.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box393.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box393.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box393.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box393.Height = 0.1666667!
        Me.Box393.Left = 4.25!
        Me.Box393.Name = "Box393"
        Me.Box393.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box393.Tag = ""
        Me.Box393.Top = 0.09408332!
        Me.Box393.Width = 0.7083333!
        '
        'Text394
        '
        Me.Text394.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text394.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text394.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text394.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text394.DataField = "Month3"
        Me.Text394.Height = 0.1666667!
        Me.Text394.Left = 4.208333!
        Me.Text394.Name = "Text394"
        Me.Text394.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text394.SummaryGroup = "Group3_Header"
        Me.Text394.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text394.Tag = ""
        Me.Text394.Text = "Month3"
        Me.Text394.Top = 0.05241665!
        Me.Text394.Width = 0.7083333!
        '
        'Box395
        '
        Me.Box395.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box395.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box395.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box395.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box395.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box395.Height = 0.1666667!
        Me.Box395.Left = 5.083333!
        Me.Box395.Name = "Box395"
        Me.Box395.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box395.Tag = ""
        Me.Box395.Top = 0.09408332!
        Me.Box395.Width = 0.7083333!
        '
        'Text396
        '
        Me.Text396.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text396.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text396.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text396.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text396.DataField = "Month4"
        Me.Text396.Height = 0.1666667!
        Me.Text396.Left = 5.041667!
        Me.Text396.Name = "Text396"
        Me.Text396.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text396.SummaryGroup = "Group3_Header"
        Me.Text396.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text396.Tag = ""
        Me.Text396.Text = "Month4"
        Me.Text396.Top = 0.05241665!
        Me.Text396.Width = 0.7083333!
        '
        'Box397
        '
        Me.Box397.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box397.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box397.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box397.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box397.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box397.Height = 0.1666667!
        Me.Box397.Left = 5.916667!
        Me.Box397.Name = "Box397"
        Me.Box397.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box397.Tag = ""
        Me.Box397.Top = 0.09408332!
        Me.Box397.Width = 0.7083333!
        '
        'Text398
        '
        Me.Text398.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text398.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text398.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text398.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text398.DataField = "Month5"
        Me.Text398.Height = 0.1666667!
        Me.Text398.Left = 5.875!
        Me.Text398.Name = "Text398"
        Me.Text398.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text398.SummaryGroup = "Group3_Header"
        Me.Text398.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text398.Tag = ""
        Me.Text398.Text = "Month5"
        Me.Text398.Top = 0.05241665!
        Me.Text398.Width = 0.7083333!
        '
        'Box399
        '
        Me.Box399.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box399.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box399.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box399.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box399.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box399.Height = 0.1666667!
        Me.Box399.Left = 6.75!
        Me.Box399.Name = "Box399"
        Me.Box399.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box399.Tag = ""
        Me.Box399.Top = 0.09408332!
        Me.Box399.Width = 0.7083333!
        '
        'Text400
        '
        Me.Text400.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text400.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text400.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text400.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text400.DataField = "Month6"
        Me.Text400.Height = 0.1666667!
        Me.Text400.Left = 6.708333!
        Me.Text400.Name = "Text400"
        Me.Text400.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text400.SummaryGroup = "Group3_Header"
        Me.Text400.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text400.Tag = ""
        Me.Text400.Text = "Month6"
        Me.Text400.Top = 0.05241665!
        Me.Text400.Width = 0.7083333!
        '
        'Box401
        '
        Me.Box401.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box401.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box401.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box401.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box401.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box401.Height = 0.1666667!
        Me.Box401.Left = 7.583333!
        Me.Box401.Name = "Box401"
        Me.Box401.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box401.Tag = ""
        Me.Box401.Top = 0.09408332!
        Me.Box401.Width = 0.7083333!
        '
        'Text402
        '
        Me.Text402.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text402.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text402.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text402.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text402.DataField = "CumulativeEnrollment"
        Me.Text402.Height = 0.1666667!
        Me.Text402.Left = 7.541667!
        Me.Text402.Name = "Text402"
        Me.Text402.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text402.SummaryGroup = "Group3_Header"
        Me.Text402.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text402.Tag = ""
        Me.Text402.Text = "CumulativeEnrollment"
        Me.Text402.Top = 0.05241665!
        Me.Text402.Width = 0.7083333!
        '
        'Box405
        '
        Me.Box405.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box405.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box405.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box405.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box405.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box405.Height = 0.1666667!
        Me.Box405.Left = 7.583333!
        Me.Box405.Name = "Box405"
        Me.Box405.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box405.Tag = ""
        Me.Box405.Top = 0.38575!
        Me.Box405.Width = 2.375!
        '
        'Box406
        '
        Me.Box406.BackColor = System.Drawing.Color.White
        Me.Box406.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box406.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box406.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box406.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box406.Height = 0.1666667!
        Me.Box406.Left = 7.541667!
        Me.Box406.Name = "Box406"
        Me.Box406.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box406.Tag = ""
        Me.Box406.Top = 0.3440833!
        Me.Box406.Width = 2.375!
        '
        'Text407
        '
        Me.Text407.DataField = "CalculatedRevenue"
        Me.Text407.Height = 0.1458333!
        Me.Text407.Left = 8.833333!
        Me.Text407.Name = "Text407"
        Me.Text407.OutputFormat = resources.GetString("Text407.OutputFormat")
        Me.Text407.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text407.SummaryGroup = "Group3_Header"
        Me.Text407.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text407.Tag = ""
        Me.Text407.Text = "CalculatedRevenue"
        Me.Text407.Top = 0.3545!
        Me.Text407.Width = 1.072917!
        '
        'Label408
        '
        Me.Label408.Height = 0.1458333!
        Me.Label408.HyperLink = Nothing
        Me.Label408.Left = 7.583333!
        Me.Label408.Name = "Label408"
        Me.Label408.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label408.Tag = ""
        Me.Label408.Text = "Calculated Revenue:"
        Me.Label408.Top = 0.3545!
        Me.Label408.Width = 1.208333!
        '
        'txtProviderNameSubtotal
        '
        Me.txtProviderNameSubtotal.DataField = "Group3_Value"
        Me.txtProviderNameSubtotal.Height = 0.1875!
        Me.txtProviderNameSubtotal.Left = 0.04166668!
        Me.txtProviderNameSubtotal.Name = "txtProviderNameSubtotal"
        Me.txtProviderNameSubtotal.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtProviderNameSubtotal.Tag = ""
        Me.txtProviderNameSubtotal.Text = "Group3_Value"
        Me.txtProviderNameSubtotal.Top = 0.292!
        Me.txtProviderNameSubtotal.Width = 2.333333!
        '
        'G3_Subtotal
        '
        Me.G3_Subtotal.DataField = "Group3_SubtotalLabel"
        Me.G3_Subtotal.Height = 0.1979167!
        Me.G3_Subtotal.HyperLink = Nothing
        Me.G3_Subtotal.Left = 0!
        Me.G3_Subtotal.Name = "G3_Subtotal"
        Me.G3_Subtotal.Style = "color: Black; font-weight: bold; text-align: left"
        Me.G3_Subtotal.Tag = ""
        Me.G3_Subtotal.Text = "Group 3 Subtotal:"
        Me.G3_Subtotal.Top = 0.042!
        Me.G3_Subtotal.Width = 1.416667!
        '
        'Line438
        '
        Me.Line438.Height = 0!
        Me.Line438.Left = 0!
        Me.Line438.LineWeight = 0!
        Me.Line438.Name = "Line438"
        Me.Line438.Tag = ""
        Me.Line438.Top = 0.0003333241!
        Me.Line438.Width = 9.875!
        Me.Line438.X1 = 0!
        Me.Line438.X2 = 9.875!
        Me.Line438.Y1 = 0.0003333241!
        Me.Line438.Y2 = 0.0003333241!
        '
        'Box403
        '
        Me.Box403.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box403.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box403.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box403.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box403.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box403.Height = 0.1666667!
        Me.Box403.Left = 9.25!
        Me.Box403.Name = "Box403"
        Me.Box403.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box403.Tag = ""
        Me.Box403.Top = 0.09408332!
        Me.Box403.Width = 0.7083333!
        '
        'Text404
        '
        Me.Text404.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text404.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text404.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text404.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text404.DataField = "AdjustedDaysOfEnrollment"
        Me.Text404.Height = 0.1666667!
        Me.Text404.Left = 9.208333!
        Me.Text404.Name = "Text404"
        Me.Text404.OutputFormat = resources.GetString("Text404.OutputFormat")
        Me.Text404.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text404.SummaryGroup = "Group3_Header"
        Me.Text404.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text404.Tag = "DisplayAdjustmentFactors=1"
        Me.Text404.Text = "AdjustedDaysOfEnrollment"
        Me.Text404.Top = 0.05241665!
        Me.Text404.Width = 0.7083333!
        '
        'CertifiedHeader
        '
        Me.CertifiedHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCertified})
        Me.CertifiedHeader.DataField = "Certified"
        Me.CertifiedHeader.Height = 0.2083333!
        Me.CertifiedHeader.Name = "CertifiedHeader"
        '
        'txtCertified
        '
        Me.txtCertified.DataField = "Certified"
        Me.txtCertified.Height = 0.2083333!
        Me.txtCertified.Left = 0!
        Me.txtCertified.Name = "txtCertified"
        Me.txtCertified.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtCertified.Tag = ""
        Me.txtCertified.Text = "Certified"
        Me.txtCertified.Top = 0!
        Me.txtCertified.Width = 10.0!
        '
        'CertifiedFooter
        '
        Me.CertifiedFooter.Height = 0!
        Me.CertifiedFooter.Name = "CertifiedFooter"
        '
        'AgeGroupCodeHeader
        '
        Me.AgeGroupCodeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAgeGroup, Me.Label269})
        Me.AgeGroupCodeHeader.DataField = "AgeGroupCode"
        Me.AgeGroupCodeHeader.Name = "AgeGroupCodeHeader"
        '
        'txtAgeGroup
        '
        Me.txtAgeGroup.DataField = "AgeGroup"
        Me.txtAgeGroup.Height = 0.1875!
        Me.txtAgeGroup.Left = 1.083333!
        Me.txtAgeGroup.Name = "txtAgeGroup"
        Me.txtAgeGroup.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtAgeGroup.Tag = ""
        Me.txtAgeGroup.Text = "AgeGroup"
        Me.txtAgeGroup.Top = 0!
        Me.txtAgeGroup.Width = 3.958667!
        '
        'Label269
        '
        Me.Label269.Height = 0.1875!
        Me.Label269.HyperLink = Nothing
        Me.Label269.Left = 0!
        Me.Label269.Name = "Label269"
        Me.Label269.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label269.Tag = ""
        Me.Label269.Text = "Age Group:"
        Me.Label269.Top = 0!
        Me.Label269.Width = 1.041667!
        '
        'AgeGroupCodeFooter
        '
        Me.AgeGroupCodeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box365, Me.Text366, Me.Box367, Me.Text368, Me.Box369, Me.Text370, Me.Box371, Me.Text372, Me.Box373, Me.Text374, Me.Box375, Me.Text376, Me.Box377, Me.Text378, Me.Box381, Me.Box382, Me.Text383, Me.Label384, Me.txtAgeGroupSubtotal, Me.Label388, Me.Line437, Me.Box379, Me.txtAdjustmentFactorSummary_AgeGroup})
        Me.AgeGroupCodeFooter.Height = 0.6667!
        Me.AgeGroupCodeFooter.Name = "AgeGroupCodeFooter"
        '
        'Box365
        '
        Me.Box365.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box365.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box365.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box365.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box365.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box365.Height = 0.1666667!
        Me.Box365.Left = 2.583333!
        Me.Box365.Name = "Box365"
        Me.Box365.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box365.Tag = ""
        Me.Box365.Top = 0.1145833!
        Me.Box365.Width = 0.7083333!
        '
        'Text366
        '
        Me.Text366.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text366.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text366.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text366.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text366.DataField = "Month1"
        Me.Text366.Height = 0.1666667!
        Me.Text366.Left = 2.541667!
        Me.Text366.Name = "Text366"
        Me.Text366.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text366.SummaryGroup = "AgeGroupCodeHeader"
        Me.Text366.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text366.Tag = ""
        Me.Text366.Text = "Month1"
        Me.Text366.Top = 0.07291666!
        Me.Text366.Width = 0.7083333!
        '
        'Box367
        '
        Me.Box367.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box367.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box367.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box367.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box367.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box367.Height = 0.1666667!
        Me.Box367.Left = 3.416667!
        Me.Box367.Name = "Box367"
        Me.Box367.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box367.Tag = ""
        Me.Box367.Top = 0.1145833!
        Me.Box367.Width = 0.7083333!
        '
        'Text368
        '
        Me.Text368.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text368.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text368.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text368.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text368.DataField = "Month2"
        Me.Text368.Height = 0.1666667!
        Me.Text368.Left = 3.375!
        Me.Text368.Name = "Text368"
        Me.Text368.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text368.SummaryGroup = "AgeGroupCodeHeader"
        Me.Text368.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text368.Tag = ""
        Me.Text368.Text = "Month2"
        Me.Text368.Top = 0.07291666!
        Me.Text368.Width = 0.7083333!
        '
        'Box369
        '
        Me.Box369.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box369.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box369.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box369.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box369.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box369.Height = 0.1666667!
        Me.Box369.Left = 4.25!
        Me.Box369.Name = "Box369"
        Me.Box369.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box369.Tag = ""
        Me.Box369.Top = 0.1145833!
        Me.Box369.Width = 0.7083333!
        '
        'Text370
        '
        Me.Text370.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text370.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text370.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text370.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text370.DataField = "Month3"
        Me.Text370.Height = 0.1666667!
        Me.Text370.Left = 4.208333!
        Me.Text370.Name = "Text370"
        Me.Text370.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text370.SummaryGroup = "AgeGroupCodeHeader"
        Me.Text370.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text370.Tag = ""
        Me.Text370.Text = "Month3"
        Me.Text370.Top = 0.07291666!
        Me.Text370.Width = 0.7083333!
        '
        'Box371
        '
        Me.Box371.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box371.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box371.Height = 0.1666667!
        Me.Box371.Left = 5.083333!
        Me.Box371.Name = "Box371"
        Me.Box371.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box371.Tag = ""
        Me.Box371.Top = 0.1145833!
        Me.Box371.Width = 0.7083333!
        '
        'Text372
        '
        Me.Text372.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text372.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text372.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text372.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text372.DataField = "Month4"
        Me.Text372.Height = 0.1666667!
        Me.Text372.Left = 5.041667!
        Me.Text372.Name = "Text372"
        Me.Text372.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text372.SummaryGroup = "AgeGroupCodeHeader"
        Me.Text372.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text372.Tag = ""
        Me.Text372.Text = "Month4"
        Me.Text372.Top = 0.07291666!
        Me.Text372.Width = 0.7083333!
        '
        'Box373
        '
        Me.Box373.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box373.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box373.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box373.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box373.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box373.Height = 0.1666667!
        Me.Box373.Left = 5.916667!
        Me.Box373.Name = "Box373"
        Me.Box373.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box373.Tag = ""
        Me.Box373.Top = 0.1145833!
        Me.Box373.Width = 0.7083333!
        '
        'Text374
        '
        Me.Text374.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text374.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text374.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text374.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text374.DataField = "Month5"
        Me.Text374.Height = 0.1666667!
        Me.Text374.Left = 5.875!
        Me.Text374.Name = "Text374"
        Me.Text374.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text374.SummaryGroup = "AgeGroupCodeHeader"
        Me.Text374.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text374.Tag = ""
        Me.Text374.Text = "Month5"
        Me.Text374.Top = 0.07291666!
        Me.Text374.Width = 0.7083333!
        '
        'Box375
        '
        Me.Box375.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box375.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box375.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box375.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box375.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box375.Height = 0.1666667!
        Me.Box375.Left = 6.75!
        Me.Box375.Name = "Box375"
        Me.Box375.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box375.Tag = ""
        Me.Box375.Top = 0.1145833!
        Me.Box375.Width = 0.7083333!
        '
        'Text376
        '
        Me.Text376.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text376.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text376.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text376.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text376.DataField = "Month6"
        Me.Text376.Height = 0.1666667!
        Me.Text376.Left = 6.708333!
        Me.Text376.Name = "Text376"
        Me.Text376.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text376.SummaryGroup = "AgeGroupCodeHeader"
        Me.Text376.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text376.Tag = ""
        Me.Text376.Text = "Month6"
        Me.Text376.Top = 0.07291666!
        Me.Text376.Width = 0.7083333!
    End Sub

End Class
