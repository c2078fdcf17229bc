Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceFiscalReport_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceFiscalReport_Detail))
        '
        'Text414
        '
        Me.Text414.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text414.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text414.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text414.DataField = "Month1"
        Me.Text414.Height = 0.1666667!
        Me.Text414.Left = 2.541667!
        Me.Text414.Name = "Text414"
        Me.Text414.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.Text414.SummaryGroup = "Group1_Header"
        Me.Text414.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text414.Tag = ""
        Me.Text414.Text = "Month1"
        Me.Text414.Top = 0.07291666!
        Me.Text414.Width = 0.7083333!
        '
        'Box415
        '
        Me.Box415.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box415.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box415.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box415.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box415.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box415.Height = 0.1666667!
        Me.Box415.Left = 3.416667!
        Me.Box415.Name = "Box415"
        Me.Box415.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box415.Tag = ""
        Me.Box415.Top = 0.1145833!
        Me.Box415.Width = 0.7083333!
        '
        'Text416
        '
        Me.Text416.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text416.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text416.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text416.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text416.DataField = "Month2"
        Me.Text416.Height = 0.1666667!
        Me.Text416.Left = 3.375!
        Me.Text416.Name = "Text416"
        Me.Text416.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.Text416.SummaryGroup = "Group1_Header"
        Me.Text416.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text416.Tag = ""
        Me.Text416.Text = "Month2"
        Me.Text416.Top = 0.07291666!
        Me.Text416.Width = 0.7083333!
        '
        'Box417
        '
        Me.Box417.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box417.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box417.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box417.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box417.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box417.Height = 0.1666667!
        Me.Box417.Left = 4.25!
        Me.Box417.Name = "Box417"
        Me.Box417.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box417.Tag = ""
        Me.Box417.Top = 0.1145833!
        Me.Box417.Width = 0.7083333!
        '
        'Text418
        '
        Me.Text418.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text418.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text418.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text418.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text418.DataField = "Month3"
        Me.Text418.Height = 0.1666667!
        Me.Text418.Left = 4.208333!
        Me.Text418.Name = "Text418"
        Me.Text418.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.Text418.SummaryGroup = "Group1_Header"
        Me.Text418.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text418.Tag = ""
        Me.Text418.Text = "Month3"
        Me.Text418.Top = 0.07291666!
        Me.Text418.Width = 0.7083333!
        '
        'Box419
        '
        Me.Box419.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box419.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box419.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box419.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box419.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box419.Height = 0.1666667!
        Me.Box419.Left = 5.083333!
        Me.Box419.Name = "Box419"
        Me.Box419.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box419.Tag = ""
        Me.Box419.Top = 0.1145833!
        Me.Box419.Width = 0.7083333!
        '
        'Text420
        '
        Me.Text420.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text420.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text420.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text420.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text420.DataField = "Month4"
        Me.Text420.Height = 0.1666667!
        Me.Text420.Left = 5.041667!
        Me.Text420.Name = "Text420"
        Me.Text420.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.Text420.SummaryGroup = "Group1_Header"
        Me.Text420.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text420.Tag = ""
        Me.Text420.Text = "Month4"
        Me.Text420.Top = 0.07291666!
        Me.Text420.Width = 0.7083333!
        '
        'Box421
        '
        Me.Box421.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box421.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box421.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box421.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box421.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box421.Height = 0.1666667!
        Me.Box421.Left = 5.916667!
        Me.Box421.Name = "Box421"
        Me.Box421.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box421.Tag = ""
        Me.Box421.Top = 0.1145833!
        Me.Box421.Width = 0.7083333!
        '
        'Text422
        '
        Me.Text422.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text422.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text422.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text422.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text422.DataField = "Month5"
        Me.Text422.Height = 0.1666667!
        Me.Text422.Left = 5.875!
        Me.Text422.Name = "Text422"
        Me.Text422.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.Text422.SummaryGroup = "Group1_Header"
        Me.Text422.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text422.Tag = ""
        Me.Text422.Text = "Month5"
        Me.Text422.Top = 0.07291666!
        Me.Text422.Width = 0.7083333!
        '
        'Box423
        '
        Me.Box423.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box423.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box423.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box423.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box423.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box423.Height = 0.1666667!
        Me.Box423.Left = 6.75!
        Me.Box423.Name = "Box423"
        Me.Box423.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box423.Tag = ""
        Me.Box423.Top = 0.1145833!
        Me.Box423.Width = 0.7083333!
        '
        'Text424
        '
        Me.Text424.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text424.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text424.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text424.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text424.DataField = "Month6"
        Me.Text424.Height = 0.1666667!
        Me.Text424.Left = 6.708333!
        Me.Text424.Name = "Text424"
        Me.Text424.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.Text424.SummaryGroup = "Group1_Header"
        Me.Text424.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text424.Tag = ""
        Me.Text424.Text = "Month6"
        Me.Text424.Top = 0.07291666!
        Me.Text424.Width = 0.7083333!
        '
        'Box425
        '
        Me.Box425.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box425.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box425.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box425.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box425.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box425.Height = 0.1666667!
        Me.Box425.Left = 7.583333!
        Me.Box425.Name = "Box425"
        Me.Box425.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box425.Tag = ""
        Me.Box425.Top = 0.1145833!
        Me.Box425.Width = 0.7083333!
        '
        'Text426
        '
        Me.Text426.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text426.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text426.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text426.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text426.DataField = "CumulativeEnrollment"
        Me.Text426.Height = 0.1666667!
        Me.Text426.Left = 7.541667!
        Me.Text426.Name = "Text426"
        Me.Text426.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.Text426.SummaryGroup = "Group1_Header"
        Me.Text426.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text426.Tag = ""
        Me.Text426.Text = "CumulativeEnrollment"
        Me.Text426.Top = 0.07291666!
        Me.Text426.Width = 0.7083333!
        '
        'Box429
        '
        Me.Box429.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box429.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box429.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box429.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box429.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box429.Height = 0.1666667!
        Me.Box429.Left = 7.583333!
        Me.Box429.Name = "Box429"
        Me.Box429.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box429.Tag = ""
        Me.Box429.Top = 0.40625!
        Me.Box429.Width = 2.375!
        '
        'Box430
        '
        Me.Box430.BackColor = System.Drawing.Color.White
        Me.Box430.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box430.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box430.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box430.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box430.Height = 0.1666667!
        Me.Box430.Left = 7.541667!
        Me.Box430.Name = "Box430"
        Me.Box430.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box430.Tag = ""
        Me.Box430.Top = 0.3645833!
        Me.Box430.Width = 2.375!
        '
        'Text431
        '
        Me.Text431.DataField = "CalculatedRevenue"
        Me.Text431.Height = 0.1458333!
        Me.Text431.Left = 8.833333!
        Me.Text431.Name = "Text431"
        Me.Text431.OutputFormat = resources.GetString("Text431.OutputFormat")
        Me.Text431.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.Text431.SummaryGroup = "Group1_Header"
        Me.Text431.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text431.Tag = ""
        Me.Text431.Text = "CalculatedRevenue"
        Me.Text431.Top = 0.375!
        Me.Text431.Width = 1.072917!
        '
        'Label432
        '
        Me.Label432.Height = 0.1458333!
        Me.Label432.HyperLink = Nothing
        Me.Label432.Left = 7.583333!
        Me.Label432.Name = "Label432"
        Me.Label432.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label432.Tag = ""
        Me.Label432.Text = "Calculated Revenue:"
        Me.Label432.Top = 0.375!
        Me.Label432.Width = 1.208333!
        '
        'txtProgramNameSubtotal
        '
        Me.txtProgramNameSubtotal.DataField = "Group1_Value"
        Me.txtProgramNameSubtotal.Height = 0.1875!
        Me.txtProgramNameSubtotal.Left = 0.04166668!
        Me.txtProgramNameSubtotal.Name = "txtProgramNameSubtotal"
        Me.txtProgramNameSubtotal.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
            "o-char-set: 1"
        Me.txtProgramNameSubtotal.Tag = ""
        Me.txtProgramNameSubtotal.Text = "Group1_Value"
        Me.txtProgramNameSubtotal.Top = 0.2916667!
        Me.txtProgramNameSubtotal.Width = 2.333333!
        '
        'G1_Subtotal
        '
        Me.G1_Subtotal.DataField = "Group1_SubtotalLabel"
        Me.G1_Subtotal.Height = 0.1979167!
        Me.G1_Subtotal.HyperLink = Nothing
        Me.G1_Subtotal.Left = 0.0!
        Me.G1_Subtotal.Name = "G1_Subtotal"
        Me.G1_Subtotal.Style = "color: Black; font-weight: bold; text-align: left"
        Me.G1_Subtotal.Tag = ""
        Me.G1_Subtotal.Text = "Group 1 Subtotal:"
        Me.G1_Subtotal.Top = 0.03125!
        Me.G1_Subtotal.Width = 1.260417!
        '
        'Line439
        '
        Me.Line439.Height = 0.0!
        Me.Line439.Left = 0.0!
        Me.Line439.LineWeight = 0.0!
        Me.Line439.Name = "Line439"
        Me.Line439.Tag = ""
        Me.Line439.Top = 0.0!
        Me.Line439.Width = 9.875!
        Me.Line439.X1 = 0.0!
        Me.Line439.X2 = 9.875!
        Me.Line439.Y1 = 0.0!
        Me.Line439.Y2 = 0.0!
        '
        'Box427
        '
        Me.Box427.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box427.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box427.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box427.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box427.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box427.Height = 0.1666667!
        Me.Box427.Left = 9.25!
        Me.Box427.Name = "Box427"
        Me.Box427.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box427.Tag = "DisplayAdjustmentFactors=-1"
        Me.Box427.Top = 0.125!
        Me.Box427.Width = 0.7083333!
        '
        'Text428
        '
        Me.Text428.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text428.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text428.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text428.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text428.DataField = "AdjustedDaysOfEnrollment"
        Me.Text428.Height = 0.1666667!
        Me.Text428.Left = 9.208333!
        Me.Text428.Name = "Text428"
        Me.Text428.OutputFormat = resources.GetString("Text428.OutputFormat")
        Me.Text428.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.Text428.SummaryGroup = "Group1_Header"
        Me.Text428.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Text428.Tag = "DisplayAdjustmentFactors=1"
        Me.Text428.Text = "AdjustedDaysOfEnrollment"
        Me.Text428.Top = 0.08333334!
        Me.Text428.Width = 0.7083333!
        '
        'Group2_Header
        '
        Me.Group2_Header.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1})
        Me.Group2_Header.DataField = "Group2_ID"
        Me.Group2_Header.Height = 0.2083333!
        Me.Group2_Header.Name = "Group2_Header"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Group2_Value"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Group2_Value"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 10.0!
        '
        'Group2_Footer
        '
        Me.Group2_Footer.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.TextBox3, Me.Shape2, Me.TextBox4, Me.Shape3, Me.TextBox5, Me.Shape4, Me.TextBox6, Me.Shape5, Me.TextBox7, Me.Shape6, Me.TextBox8, Me.Shape7, Me.TextBox9, Me.Shape8, Me.Shape9, Me.TextBox10, Me.Label2, Me.TextBox11, Me.Label3, Me.Line1, Me.Shape10, Me.TextBox12})
        Me.Group2_Footer.Height = 0.625!
        Me.Group2_Footer.Name = "Group2_Footer"
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.1666667!
        Me.Shape1.Left = 2.583333!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.09408332!
        Me.Shape1.Width = 0.7083333!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.DataField = "Month1"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 2.541667!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.TextBox3.SummaryGroup = "Group2_Header"
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Month1"
        Me.TextBox3.Top = 0.05241665!
        Me.TextBox3.Width = 0.7083333!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.1666667!
        Me.Shape2.Left = 3.416667!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 0.09408332!
        Me.Shape2.Width = 0.7083333!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.DataField = "Month2"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 3.375!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.TextBox4.SummaryGroup = "Group2_Header"
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "Month2"
        Me.TextBox4.Top = 0.05241665!
        Me.TextBox4.Width = 0.7083333!
        '
        'Shape3
        '
        Me.Shape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Height = 0.1666667!
        Me.Shape3.Left = 4.25!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Tag = ""
        Me.Shape3.Top = 0.09408332!
        Me.Shape3.Width = 0.7083333!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.DataField = "Month3"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 4.208333!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.TextBox5.SummaryGroup = "Group2_Header"
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Month3"
        Me.TextBox5.Top = 0.05241665!
        Me.TextBox5.Width = 0.7083333!
        '
        'Shape4
        '
        Me.Shape4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Height = 0.1666667!
        Me.Shape4.Left = 5.083333!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Tag = ""
        Me.Shape4.Top = 0.09408332!
        Me.Shape4.Width = 0.7083333!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.DataField = "Month4"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 5.041667!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.TextBox6.SummaryGroup = "Group2_Header"
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Month4"
        Me.TextBox6.Top = 0.05241665!
        Me.TextBox6.Width = 0.7083333!
        '
        'Shape5
        '
        Me.Shape5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Height = 0.1666667!
        Me.Shape5.Left = 5.916667!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape5.Tag = ""
        Me.Shape5.Top = 0.09408332!
        Me.Shape5.Width = 0.7083333!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.DataField = "Month5"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 5.875!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.TextBox7.SummaryGroup = "Group2_Header"
        Me.TextBox7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "Month5"
        Me.TextBox7.Top = 0.05241665!
        Me.TextBox7.Width = 0.7083333!
        '
        'Shape6
        '
        Me.Shape6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Height = 0.1666667!
        Me.Shape6.Left = 6.75!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape6.Tag = ""
        Me.Shape6.Top = 0.09408332!
        Me.Shape6.Width = 0.7083333!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.DataField = "Month6"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 6.708333!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.TextBox8.SummaryGroup = "Group2_Header"
        Me.TextBox8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Month6"
        Me.TextBox8.Top = 0.05241665!
        Me.TextBox8.Width = 0.7083333!
        '
        'Shape7
        '
        Me.Shape7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Height = 0.1666667!
        Me.Shape7.Left = 7.583333!
        Me.Shape7.Name = "Shape7"
        Me.Shape7.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape7.Tag = ""
        Me.Shape7.Top = 0.09408332!
        Me.Shape7.Width = 0.7083333!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.DataField = "CumulativeEnrollment"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 7.541667!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.TextBox9.SummaryGroup = "Group2_Header"
        Me.TextBox9.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "CumulativeEnrollment"
        Me.TextBox9.Top = 0.05241665!
        Me.TextBox9.Width = 0.7083333!
        '
        'Shape8
        '
        Me.Shape8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Height = 0.1666667!
        Me.Shape8.Left = 7.583333!
        Me.Shape8.Name = "Shape8"
        Me.Shape8.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape8.Tag = ""
        Me.Shape8.Top = 0.38575!
        Me.Shape8.Width = 2.375!
        '
        'Shape9
        '
        Me.Shape9.BackColor = System.Drawing.Color.White
        Me.Shape9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Height = 0.1666667!
        Me.Shape9.Left = 7.541667!
        Me.Shape9.Name = "Shape9"
        Me.Shape9.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape9.Tag = ""
        Me.Shape9.Top = 0.3440833!
        Me.Shape9.Width = 2.375!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "CalculatedRevenue"
        Me.TextBox10.Height = 0.1458333!
        Me.TextBox10.Left = 8.833333!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.TextBox10.SummaryGroup = "Group2_Header"
        Me.TextBox10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "CalculatedRevenue"
        Me.TextBox10.Top = 0.3545!
        Me.TextBox10.Width = 1.072917!
        '
        'Label2
        '
        Me.Label2.Height = 0.1458333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 7.583333!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Calculated Revenue:"
        Me.Label2.Top = 0.3545!
        Me.Label2.Width = 1.208333!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "Group2_Value"
        Me.TextBox11.Height = 0.1875!
        Me.TextBox11.Left = 0.04166668!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
            "o-char-set: 1"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "Group2_Value"
        Me.TextBox11.Top = 0.292!
        Me.TextBox11.Width = 2.333333!
        '
        'Label3
        '
        Me.Label3.DataField = "Group2_SubtotalLabel"
        Me.Label3.Height = 0.1979167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Group 2 Subtotal:"
        Me.Label3.Top = 0.042!
        Me.Label3.Width = 1.416667!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
    End Sub
End Class
