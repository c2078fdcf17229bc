Partial Public Class AttendanceSheetReport_GARBEMEX
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_GARBEMEX))
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label74.Tag = ""
        Me.Label74.Text = "Schedule"
        Me.Label74.Top = 0.5623335!
        Me.Label74.Width = 2.770833!
        '
        'Line7
        '
        Me.Line7.Height = 1.352!
        Me.Line7.Left = 7.979001!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.8330001!
        Me.Line7.Width = 0!
        Me.Line7.X1 = 7.979001!
        Me.Line7.X2 = 7.979001!
        Me.Line7.Y1 = 0.8330001!
        Me.Line7.Y2 = 2.185!
        '
        'Line10
        '
        Me.Line10.Height = 0.1669999!
        Me.Line10.Left = 7.5!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 1.062!
        Me.Line10.Width = 9.536743E-07!
        Me.Line10.X1 = 7.5!
        Me.Line10.X2 = 7.500001!
        Me.Line10.Y1 = 1.229!
        Me.Line10.Y2 = 1.062!
        '
        'txtMemo
        '
        Me.txtMemo.Border.BottomColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txtMemo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Border.LeftColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txtMemo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Border.RightColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txtMemo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Border.TopColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txtMemo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.CanGrow = False
        Me.txtMemo.DataField = "Memo"
        Me.txtMemo.Height = 1.23!
        Me.txtMemo.Left = 0!
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtMemo.Tag = ""
        Me.txtMemo.Text = "Memo"
        Me.txtMemo.Top = 1.739!
        Me.txtMemo.Width = 7.979001!
        '
        'LogoImage
        '
        Me.LogoImage.DataField = ""
        Me.LogoImage.Height = 0.396!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 7.063!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0!
        Me.LogoImage.Width = 0.9159999!
        '
        'TImeSheetIDFooter
        '
        Me.TImeSheetIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label72, Me.Label20, Me.Label78, Me.Label9, Me.Label15, Me.Label23, Me.Shape15, Me.Shape18, Me.Line28, Me.Label11, Me.Label30, Me.Label34, Me.Label18, Me.Label14, Me.Label13, Me.Label10, Me.Label6, Me.Line11, Me.Label8, Me.Line9, Me.Shape6, Me.Shape7, Me.Shape8, Me.Shape9, Me.Shape10, Me.Shape11, Me.Shape12, Me.Shape13, Me.Label12, Me.Label21, Me.Label22, Me.Label24, Me.Label16, Me.Label25, Me.Label27, Me.Label28, Me.Label32, Me.Label37, Me.Label39, Me.Label40, Me.Label50, Me.Label51, Me.Label52, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Line27, Me.Line29, Me.Line12, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Line13, Me.Label62, Me.Line14, Me.Line15, Me.Label67, Me.Line16, Me.Line19, Me.Label68, Me.Line20, Me.Label69, Me.Label70, Me.Line25, Me.Line26, Me.Line30, Me.Label71, Me.Label26, Me.Line34, Me.Line37, Me.Line38, Me.Shape14, Me.Shape17, Me.Shape16, Me.Label38, Me.Shape2, Me.Shape5, Me.Box54, Me.Shape4, Me.Label31, Me.Label112})
        Me.TImeSheetIDFooter.Height = 9.78925!
        Me.TImeSheetIDFooter.Name = "TImeSheetIDFooter"
        Me.TImeSheetIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.TImeSheetIDFooter.Visible = False
        '
        'Label72
        '
        Me.Label72.Height = 0.2180001!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.266!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration: underline; ddo-char-set: 0"
        Me.Label72.Tag = "DetailType=2"
        Me.Label72.Text = "This Provider's Invoice"
        Me.Label72.Top = 3.638!
        Me.Label72.Width = 1.543!
        '
        'Label20
        '
        Me.Label20.Height = 0.187!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 4.036!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label20.Tag = "DetailType=2"
        Me.Label20.Text = "**Rate per Unit"
        Me.Label20.Top = 0.7770001!
        Me.Label20.Width = 1.932!
        '
        'Label78
        '
        Me.Label78.Height = 0.187!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0.026!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label78.Tag = "DetailType=2"
        Me.Label78.Text = "# of Units"
        Me.Label78.Top = 0.7769999!
        Me.Label78.Width = 1.932!
        '
        'Label9
        '
        Me.Label9.Height = 0.3099999!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.05200005!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Red; font-size: 14.25pt; font-weight: bold; text-align: center; text-decoration: underline; ddo-char-set: 0"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Child Care Provider Must Complete Invoice Detail in Box Below"
        Me.Label9.Top = 0.415!
        Me.Label9.Width = 7.838!
        '
        'Label15
        '
        Me.Label15.Height = 0.187!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 2.026!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label15.Tag = "DetailType=2"
        Me.Label15.Text = "*Type of Unit"
        Me.Label15.Top = 0.777!
        Me.Label15.Width = 1.932!
        '
        'Label23
        '
        Me.Label23.Height = 0.187!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 6.036!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label23.Tag = "DetailType=2"
        Me.Label23.Text = "Total"
        Me.Label23.Top = 0.7770001!
        Me.Label23.Width = 1.932!
        '
        'Shape15
        '
        Me.Shape15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape15.Height = 0.623!
        Me.Shape15.Left = 6.0!
        Me.Shape15.LineWeight = 0!
        Me.Shape15.Name = "Shape15"
        Me.Shape15.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape15.Tag = "DetailType=2"
        Me.Shape15.Top = 1.945!
        Me.Shape15.Width = 2.0!
        '
        'Shape18
        '
        Me.Shape18.Height = 1.958!
        Me.Shape18.Left = 0!
        Me.Shape18.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.DashDotDot
        Me.Shape18.LineWeight = 4.0!
        Me.Shape18.Name = "Shape18"
        Me.Shape18.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape18.Top = 7.831001!
        Me.Shape18.Width = 7.968!
        '
        'Line28
        '
        Me.Line28.Height = 0!
        Me.Line28.Left = 5.768!
        Me.Line28.LineWeight = 2.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Tag = ""
        Me.Line28.Top = 8.718002!
        Me.Line28.Width = 1.93!
        Me.Line28.X1 = 5.768!
        Me.Line28.X2 = 7.698!
        Me.Line28.Y1 = 8.718002!
        Me.Line28.Y2 = 8.718002!
        '
        'Label11
        '
        Me.Label11.DataField = "ReportMonthYear"
        Me.Label11.Height = 0.195!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.9220001!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "ReportMonthYear"
        Me.Label11.Top = 0.157!
        Me.Label11.Width = 2.305!
        '
        'Label30
        '
        Me.Label30.Height = 2.696001!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.109!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label30.Tag = "DetailType=2"
        Me.Label30.Text = resources.GetString("Label30.Text")
        Me.Label30.Top = 3.376!
        Me.Label30.Width = 7.885!
        '
        'Label34
        '
        Me.Label34.Height = 0.3330004!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.292!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label34.Tag = "DetailType=2"
        Me.Label34.Text = "This form must be completed daily, stating                     dropped off and picked up, by the parent and provider in ink. No white out. "
        Me.Label34.Top = 4.251!
        Me.Label34.Width = 7.557!
        '
        'Label18
        '
        Me.Label18.Height = 0.154!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 4.036!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Red; font-family: Arial Narrow; font-size: 9.75pt; font-style: normal; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.Label18.Tag = "DetailType=2"
        Me.Label18.Text = "(Ex: $150.00)"
        Me.Label18.Top = 1.151!
        Me.Label18.Width = 1.932!
        '
        'Label14
        '
        Me.Label14.Height = 0.154!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 2.026!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Red; font-family: Arial Narrow; font-size: 9.75pt; font-style: normal; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.Label14.Tag = "DetailType=2"
        Me.Label14.Text = "(Ex: Full Time Week)"
        Me.Label14.Top = 1.151!
        Me.Label14.Width = 1.932!
        '
        'Label13
        '
        Me.Label13.Height = 0.154!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.02600002!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Red; font-family: Arial Narrow; font-size: 9.75pt; font-style: normal; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.Label13.Tag = "DetailType=2"
        Me.Label13.Text = "(Ex: 4)"
        Me.Label13.Top = 1.151!
        Me.Label13.Width = 1.932!
        '
        'Label10
        '
        Me.Label10.DataField = "ChildName"
        Me.Label10.Height = 0.195!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.436!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Child Name"
        Me.Label10.Top = 0.157!
        Me.Label10.Width = 2.825!
        '
        'Label6
        '
        Me.Label6.Height = 0.258!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.052!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Month/Year :"
        Me.Label6.Top = 0.157!
        Me.Label6.Width = 1.262001!
        '
        'Line11
        '
        Me.Line11.Height = 0!
        Me.Line11.Left = 0.9220006!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 0.3520001!
        Me.Line11.Width = 2.304999!
        Me.Line11.X1 = 0.9220006!
        Me.Line11.X2 = 3.227!
        Me.Line11.Y1 = 0.3520001!
        Me.Line11.Y2 = 0.3520001!
        '
        'Label8
        '
        Me.Label8.Height = 0.258!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.467!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Child's Name:"
        Me.Label8.Top = 0.157!
        Me.Label8.Width = 1.262001!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 4.436!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.352!
        Me.Line9.Width = 2.909002!
        Me.Line9.X1 = 4.436!
        Me.Line9.X2 = 7.345002!
        Me.Line9.Y1 = 0.352!
        Me.Line9.Y2 = 0.352!
        '
        'Shape6
        '
        Me.Shape6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Height = 0.3200001!
        Me.Shape6.Left = 0!
        Me.Shape6.LineWeight = 0!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape6.Tag = "DetailType=2"
        Me.Shape6.Top = 1.305!
        Me.Shape6.Width = 2.0!
        '
        'Shape7
        '
        Me.Shape7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Height = 0.3200001!
        Me.Shape7.Left = 6.0!
        Me.Shape7.LineWeight = 0!
        Me.Shape7.Name = "Shape7"
        Me.Shape7.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape7.Tag = "DetailType=2"
        Me.Shape7.Top = 1.305!
        Me.Shape7.Width = 2.0!
        '
        'Shape8
        '
        Me.Shape8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Height = 0.3200001!
        Me.Shape8.Left = 4.0!
        Me.Shape8.LineWeight = 0!
        Me.Shape8.Name = "Shape8"
        Me.Shape8.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape8.Tag = "DetailType=2"
        Me.Shape8.Top = 1.305!
        Me.Shape8.Width = 2.0!
        '
        'Shape9
        '
        Me.Shape9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Height = 0.3200001!
        Me.Shape9.Left = 2.0!
        Me.Shape9.LineWeight = 0!
        Me.Shape9.Name = "Shape9"
        Me.Shape9.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape9.Tag = "DetailType=2"
        Me.Shape9.Top = 1.305!
        Me.Shape9.Width = 2.0!
        '
        'Shape10
        '
        Me.Shape10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape10.Height = 0.3200002!
        Me.Shape10.Left = 0!
        Me.Shape10.LineWeight = 0!
        Me.Shape10.Name = "Shape10"
        Me.Shape10.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape10.Tag = "DetailType=2"
        Me.Shape10.Top = 1.625!
        Me.Shape10.Width = 2.0!
        '
        'Shape11
        '
        Me.Shape11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape11.Height = 0.3200001!
        Me.Shape11.Left = 6.0!
        Me.Shape11.LineWeight = 0!
        Me.Shape11.Name = "Shape11"
        Me.Shape11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape11.Tag = "DetailType=2"
        Me.Shape11.Top = 1.625!
        Me.Shape11.Width = 2.0!
        '
        'Shape12
        '
        Me.Shape12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape12.Height = 0.3200002!
        Me.Shape12.Left = 4.0!
        Me.Shape12.LineWeight = 0!
        Me.Shape12.Name = "Shape12"
        Me.Shape12.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape12.Tag = "DetailType=2"
        Me.Shape12.Top = 1.625!
        Me.Shape12.Width = 2.0!
        '
        'Shape13
        '
        Me.Shape13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape13.Height = 0.3200002!
        Me.Shape13.Left = 2.0!
        Me.Shape13.LineWeight = 0!
        Me.Shape13.Name = "Shape13"
        Me.Shape13.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape13.Tag = "DetailType=2"
        Me.Shape13.Top = 1.625!
        Me.Shape13.Width = 2.0!
        '
        'Label12
        '
        Me.Label12.Height = 0.187!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.026!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Arial Narrow; font-size: 9.75pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.Label12.Tag = "DetailType=2"
        Me.Label12.Text = "#de Unidades"
        Me.Label12.Top = 0.9639999!
        Me.Label12.Width = 1.932!
        '
        'Label21
        '
        Me.Label21.Height = 0.187!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.036!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Arial Narrow; font-size: 9.75pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.Label21.Tag = "DetailType=2"
        Me.Label21.Text = "**Tarifa por Unidad"
        Me.Label21.Top = 0.9640001!
        Me.Label21.Width = 1.932!
        '
        'Label22
        '
        Me.Label22.Height = 0.154!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 6.036!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Red; font-family: Arial Narrow; font-size: 9.75pt; font-style: normal; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.Label22.Tag = "DetailType=2"
        Me.Label22.Text = "(Ex: $600.00)"
        Me.Label22.Top = 1.151!
        Me.Label22.Width = 1.932!
        '
        'Label24
        '
        Me.Label24.Height = 0.187!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 6.036!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label24.Tag = "DetailType=2"
        Me.Label24.Text = ""
        Me.Label24.Top = 0.9640001!
        Me.Label24.Width = 1.932!
        '
        'Label16
        '
        Me.Label16.Height = 0.187!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 2.026!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Arial Narrow; font-size: 9.75pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.Label16.Tag = "DetailType=2"
        Me.Label16.Text = "*Tipo de Unidad"
        Me.Label16.Top = 0.9640001!
        Me.Label16.Width = 1.932!
        '
        'Label25
        '
        Me.Label25.Height = 0.2090001!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.13!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Red; font-size: 10pt; font-style: normal; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label25.Tag = "DetailType=2"
        Me.Label25.Text = "*Type of Unit: Hour, day, week, month etc./Tipo de Unidad: hora, dia, semana, mes etc." & vbTab
        Me.Label25.Top = 2.661!
        Me.Label25.Width = 6.933!
        '
        'Label27
        '
        Me.Label27.Height = 0.217!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.1299999!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Red; font-size: 10pt; font-style: normal; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label27.Tag = "DetailType=2"
        Me.Label27.Text = "**Rate per Unit: Dollar and cents amount/Tarifa por Unidad: cantidad de dolares y centavos"
        Me.Label27.Top = 2.87!
        Me.Label27.Width = 6.933001!
        '
        'Label28
        '
        Me.Label28.Height = 0.237!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.052!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center; text-decoration: underline; ddo-char-set: 1"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Certificate/Attendance Record Invoice (AR) Instructions"
        Me.Label28.Top = 3.139!
        Me.Label28.Width = 7.906!
        '
        'Label32
        '
        Me.Label32.Height = 0.1960001!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 6.7!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; text-decoration: underline; ddo-char-set: 0"
        Me.Label32.Tag = "DetailType=2"
        Me.Label32.Text = "rate"
        Me.Label32.Top = 3.66!
        Me.Label32.Width = 0.2610002!
        '
        'Label37
        '
        Me.Label37.Height = 0.1850001!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 2.86!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration: underline; ddo-char-set: 0"
        Me.Label37.Tag = "DetailType=2"
        Me.Label37.Text = "actual time " & vbCrLf
        Me.Label37.Top = 4.251!
        Me.Label37.Width = 0.6940002!
        '
        'Label39
        '
        Me.Label39.Height = 0.2160001!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.1!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Attendance Records will be paid according to the following schedule:"
        Me.Label39.Top = 6.139!
        Me.Label39.Width = 7.811!
        '
        'Label40
        '
        Me.Label40.Height = 0.9329993!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.09400001!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label40.Tag = "DetailType=2"
        Me.Label40.Text = resources.GetString("Label40.Text")
        Me.Label40.Top = 6.403!
        Me.Label40.Width = 7.885!
        '
        'Label50
        '
        Me.Label50.Height = 0.2070004!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 2.49!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration: underline; ddo-char-set: 0"
        Me.Label50.Tag = "DetailType=2"
        Me.Label50.Text = "sixty (60) days "
        Me.Label50.Top = 7.12!
        Me.Label50.Width = 0.977!
        '
        'Label51
        '
        Me.Label51.Height = 0.2160001!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; text-decoration: none; ddo-char-set: 1"
        Me.Label51.Tag = ""
        Me.Label51.Text = "Sample Resource Office * 100 Example Street * Sampletown, CA 00000"
        Me.Label51.Top = 7.336!
        Me.Label51.Width = 8.026!
        '
        'Label52
        '
        Me.Label52.Height = 0.1660001!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 1.862645E-09!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; text-decoration: none; ddo-char-set: 1"
        Me.Label52.Tag = "DetailType=2"
        Me.Label52.Text = "(555) 010-0100 or (555)010-0199"
        Me.Label52.Top = 7.606999!
        Me.Label52.Width = 7.974!
        '
        'Label54
        '
        Me.Label54.Height = 0.1670003!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 4.841!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Payment Month"
        Me.Label54.Top = 8.593002!
        Me.Label54.Width = 0.9480007!
        '
        'Label55
        '
        Me.Label55.Height = 0.1920004!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 4.841!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label55.Tag = ""
        Me.Label55.Text = "Total Amt. Paid $"
        Me.Label55.Top = 9.457003!
        Me.Label55.Width = 1.163!
        '
        'Label56
        '
        Me.Label56.Height = 0.1502495!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 4.841!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label56.Tag = ""
        Me.Label56.Text = "FRS Initials"
        Me.Label56.Top = 9.012003!
        Me.Label56.Width = 0.9830008!
        '
        'Label57
        '
        Me.Label57.Height = 0.1810005!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 4.841!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label57.Tag = ""
        Me.Label57.Text = "Entry Date"
        Me.Label57.Top = 8.161001!
        Me.Label57.Width = 0.8829999!
        '
        'Line27
        '
        Me.Line27.Height = 1.907349E-06!
        Me.Line27.Left = 5.526!
        Me.Line27.LineWeight = 2.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Tag = ""
        Me.Line27.Top = 8.276001!
        Me.Line27.Width = 2.172!
        Me.Line27.X1 = 5.526!
        Me.Line27.X2 = 7.698!
        Me.Line27.Y1 = 8.276003!
        Me.Line27.Y2 = 8.276001!
        '
        'Line29
        '
        Me.Line29.Height = 0!
        Me.Line29.Left = 5.566!
        Me.Line29.LineWeight = 2.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 9.127003!
        Me.Line29.Width = 2.132!
        Me.Line29.X1 = 5.566!
        Me.Line29.X2 = 7.698!
        Me.Line29.Y1 = 9.127003!
        Me.Line29.Y2 = 9.127003!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 5.975!
        Me.Line12.LineWeight = 2.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 9.611002!
        Me.Line12.Width = 1.723!
        Me.Line12.X1 = 5.975!
        Me.Line12.X2 = 7.698!
        Me.Line12.Y1 = 9.611002!
        Me.Line12.Y2 = 9.611002!
        '
        'Label58
        '
        Me.Label58.Height = 0.1670003!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 2.305!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label58.Tag = ""
        Me.Label58.Text = "X"
        Me.Label58.Top = 8.593002!
        Me.Label58.Width = 0.2130001!
        '
        'Label59
        '
        Me.Label59.Height = 0.1920004!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 2.305!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label59.Tag = ""
        Me.Label59.Text = "X"
        Me.Label59.Top = 9.457003!
        Me.Label59.Width = 0.3360007!
        '
        'Label60
        '
        Me.Label60.Height = 0.1502495!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 2.305!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = "X"
        Me.Label60.Top = 9.012003!
        Me.Label60.Width = 0.3020008!
        '
        'Label61
        '
        Me.Label61.Height = 0.1810005!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 2.304999!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label61.Tag = ""
        Me.Label61.Text = "X"
        Me.Label61.Top = 8.161003!
        Me.Label61.Width = 0.1919999!
        '
        'Line13
        '
        Me.Line13.Height = 0!
        Me.Line13.Left = 2.496999!
        Me.Line13.LineWeight = 2.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 8.276005!
        Me.Line13.Width = 0.904!
        Me.Line13.X1 = 2.496999!
        Me.Line13.X2 = 3.400999!
        Me.Line13.Y1 = 8.276005!
        Me.Line13.Y2 = 8.276005!
        '
        'Label62
        '
        Me.Label62.Height = 0.1810005!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 3.447999!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label62.Tag = ""
        Me.Label62.Text = "="
        Me.Label62.Top = 8.161001!
        Me.Label62.Width = 0.1919999!
        '
        'Line14
        '
        Me.Line14.Height = 0!
        Me.Line14.Left = 3.64!
        Me.Line14.LineWeight = 2.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 8.276005!
        Me.Line14.Width = 0.904001!
        Me.Line14.X1 = 3.64!
        Me.Line14.X2 = 4.544001!
        Me.Line14.Y1 = 8.276005!
        Me.Line14.Y2 = 8.276005!
        '
        'Line15
        '
        Me.Line15.Height = 0!
        Me.Line15.Left = 2.497!
        Me.Line15.LineWeight = 2.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 8.718002!
        Me.Line15.Width = 0.904!
        Me.Line15.X1 = 2.497!
        Me.Line15.X2 = 3.401!
        Me.Line15.Y1 = 8.718002!
        Me.Line15.Y2 = 8.718002!
        '
        'Label67
        '
        Me.Label67.Height = 0.1810005!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 3.448!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label67.Tag = ""
        Me.Label67.Text = "="
        Me.Label67.Top = 8.603001!
        Me.Label67.Width = 0.1919999!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 3.64!
        Me.Line16.LineWeight = 2.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 8.718002!
        Me.Line16.Width = 0.904!
        Me.Line16.X1 = 3.64!
        Me.Line16.X2 = 4.544!
        Me.Line16.Y1 = 8.718002!
        Me.Line16.Y2 = 8.718002!
        '
        'Line19
        '
        Me.Line19.Height = 0!
        Me.Line19.Left = 2.455!
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 9.127003!
        Me.Line19.Width = 0.9460001!
        Me.Line19.X1 = 2.455!
        Me.Line19.X2 = 3.401!
        Me.Line19.Y1 = 9.127003!
        Me.Line19.Y2 = 9.127003!
        '
        'Label68
        '
        Me.Label68.Height = 0.1810005!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 3.448!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label68.Tag = ""
        Me.Label68.Text = "="
        Me.Label68.Top = 9.012003!
        Me.Label68.Width = 0.1919999!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 3.64!
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
    End Sub

End Class
