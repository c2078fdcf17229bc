Partial Public Class CDD801BReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CDD801BReport))
        '
        'txt70Percent
        '
        Me.txt70Percent.Height = 0.1666667!
        Me.txt70Percent.Left = 7.03125!
        Me.txt70Percent.Name = "txt70Percent"
        Me.txt70Percent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txt70Percent.Tag = ""
        Me.txt70Percent.Text = "Percentile"
        Me.txt70Percent.Top = 0.8333333!
        Me.txt70Percent.Width = 0.7083333!
        '
        'txtReasonReceiving
        '
        Me.txtReasonReceiving.DataField = "ReasonReceiving"
        Me.txtReasonReceiving.Height = 0.1666667!
        Me.txtReasonReceiving.Left = 8.291667!
        Me.txtReasonReceiving.Name = "txtReasonReceiving"
        Me.txtReasonReceiving.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtReasonReceiving.Tag = ""
        Me.txtReasonReceiving.Text = "ReasonReceiving"
        Me.txtReasonReceiving.Top = 0.8333333!
        Me.txtReasonReceiving.Width = 0.6666667!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramString"
        Me.txtProgram.Height = 0.1666667!
        Me.txtProgram.Left = 9.041667!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProgram.Tag = ""
        Me.txtProgram.Text = "ProgramString"
        Me.txtProgram.Top = 0.8333333!
        Me.txtProgram.Width = 1.375!
        '
        'txtFIPSCode
        '
        Me.txtFIPSCode.DataField = "FIPSCode"
        Me.txtFIPSCode.Height = 0.1666667!
        Me.txtFIPSCode.Left = 0.04166667!
        Me.txtFIPSCode.Name = "txtFIPSCode"
        Me.txtFIPSCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtFIPSCode.Tag = ""
        Me.txtFIPSCode.Text = "FIPSCode"
        Me.txtFIPSCode.Top = 2.0!
        Me.txtFIPSCode.Width = 0.625!
        '
        'txtSingleParent
        '
        Me.txtSingleParent.DataField = "SingleParent"
        Me.txtSingleParent.Height = 0.1666667!
        Me.txtSingleParent.Left = 0.75!
        Me.txtSingleParent.Name = "txtSingleParent"
        Me.txtSingleParent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtSingleParent.Tag = ""
        Me.txtSingleParent.Text = "SingleParent"
        Me.txtSingleParent.Top = 2.0!
        Me.txtSingleParent.Width = 0.6666667!
        '
        'txtFamilyFee
        '
        Me.txtFamilyFee.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFamilyFee.DataField = "MonthlyChildCareFamilyFee"
        Me.txtFamilyFee.Height = 0.1666667!
        Me.txtFamilyFee.Left = 1.5!
        Me.txtFamilyFee.Name = "txtFamilyFee"
        Me.txtFamilyFee.OutputFormat = resources.GetString("txtFamilyFee.OutputFormat")
        Me.txtFamilyFee.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtFamilyFee.Tag = ""
        Me.txtFamilyFee.Text = "MonthlyChildCareFamilyFee"
        Me.txtFamilyFee.Top = 2.0!
        Me.txtFamilyFee.Width = 1.125!
        '
        'txtFirstServed
        '
        Me.txtFirstServed.DataField = "FirstServedDateFormatted"
        Me.txtFirstServed.Height = 0.1666667!
        Me.txtFirstServed.Left = 2.708333!
        Me.txtFirstServed.Name = "txtFirstServed"
        Me.txtFirstServed.OutputFormat = resources.GetString("txtFirstServed.OutputFormat")
        Me.txtFirstServed.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtFirstServed.Tag = ""
        Me.txtFirstServed.Text = "=Format([FirstServedDate],""yyyymm"")"
        Me.txtFirstServed.Top = 2.0!
        Me.txtFirstServed.Width = 0.625!
        '
        'txtIncome
        '
        Me.txtIncome.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtIncome.DataField = "Income"
        Me.txtIncome.Height = 0.1666667!
        Me.txtIncome.Left = 3.916667!
        Me.txtIncome.Name = "txtIncome"
        Me.txtIncome.OutputFormat = resources.GetString("txtIncome.OutputFormat")
        Me.txtIncome.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtIncome.Tag = ""
        Me.txtIncome.Text = "Income"
        Me.txtIncome.Top = 2.0!
        Me.txtIncome.Width = 1.041667!
        '
        'txtEmployment
        '
        Me.txtEmployment.DataField = "Employment"
        Me.txtEmployment.Height = 0.1666667!
        Me.txtEmployment.Left = 0.04166698!
        Me.txtEmployment.Name = "txtEmployment"
        Me.txtEmployment.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtEmployment.Tag = ""
        Me.txtEmployment.Text = "Employment"
        Me.txtEmployment.Top = 3.041333!
        Me.txtEmployment.Width = 0.9583333!
        '
        'txtCalWORKs
        '
        Me.txtCalWORKs.DataField = "CalWORKs"
        Me.txtCalWORKs.Height = 0.1666667!
        Me.txtCalWORKs.Left = 1.083333!
        Me.txtCalWORKs.Name = "txtCalWORKs"
        Me.txtCalWORKs.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtCalWORKs.Tag = ""
        Me.txtCalWORKs.Text = "CalWORKs"
        Me.txtCalWORKs.Top = 3.041333!
        Me.txtCalWORKs.Width = 1.083333!
        '
        'txtHousing
        '
        Me.txtHousing.DataField = "Housing"
        Me.txtHousing.Height = 0.1666667!
        Me.txtHousing.Left = 2.25!
        Me.txtHousing.Name = "txtHousing"
        Me.txtHousing.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtHousing.Tag = ""
        Me.txtHousing.Text = "Housing"
        Me.txtHousing.Top = 3.041333!
        Me.txtHousing.Width = 1.0!
        '
        'txtFoodStamp
        '
        Me.txtFoodStamp.DataField = "FoodStamp"
        Me.txtFoodStamp.Height = 0.1666667!
        Me.txtFoodStamp.Left = 3.333333!
        Me.txtFoodStamp.Name = "txtFoodStamp"
        Me.txtFoodStamp.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtFoodStamp.Tag = ""
        Me.txtFoodStamp.Text = "FoodStamp"
        Me.txtFoodStamp.Top = 3.041333!
        Me.txtFoodStamp.Width = 1.0!
        '
        'txtOtherFederal
        '
        Me.txtOtherFederal.DataField = "OtherFederal"
        Me.txtOtherFederal.Height = 0.1666667!
        Me.txtOtherFederal.Left = 4.416667!
        Me.txtOtherFederal.Name = "txtOtherFederal"
        Me.txtOtherFederal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtOtherFederal.Tag = ""
        Me.txtOtherFederal.Text = "OtherFederal"
        Me.txtOtherFederal.Top = 3.041333!
        Me.txtOtherFederal.Width = 1.0!
        '
        'Label408
        '
        Me.Label408.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label408.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label408.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label408.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label408.Height = 0.4166667!
        Me.Label408.HyperLink = Nothing
        Me.Label408.Left = 7.78125!
        Me.Label408.Name = "Label408"
        Me.Label408.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label408.Tag = ""
        Me.Label408.Text = "7. CPS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Override" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Y/N)"
        Me.Label408.Top = 0.375!
        Me.Label408.Width = 0.46875!
        '
        'Text409
        '
        Me.Text409.DataField = "CPS"
        Me.Text409.Height = 0.1666667!
        Me.Text409.Left = 7.854167!
        Me.Text409.Name = "Text409"
        Me.Text409.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text409.Tag = ""
        Me.Text409.Text = "CPS"
        Me.Text409.Top = 0.8333333!
        Me.Text409.Width = 0.375!
        '
        'Label411
        '
        Me.Label411.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label411.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label411.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label411.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label411.Height = 0.7916667!
        Me.Label411.HyperLink = Nothing
        Me.Label411.Left = 3.375!
        Me.Label411.Name = "Label411"
        Me.Label411.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label411.Tag = ""
        Me.Label411.Text = "14. Family Size  "
        Me.Label411.Top = 1.166667!
        Me.Label411.Width = 0.5!
        '
        'Text412
        '
        Me.Text412.DataField = "FamilySize"
        Me.Text412.Height = 0.1666667!
        Me.Text412.Left = 3.427083!
        Me.Text412.Name = "Text412"
        Me.Text412.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text412.Tag = ""
        Me.Text412.Text = "FamilySize"
        Me.Text412.Top = 2.0!
        Me.Text412.Width = 0.40625!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.7916667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.541667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label5.Tag = ""
        Me.Label5.Text = "17. Active Military"
        Me.Label5.Top = 2.208!
        Me.Label5.Width = 0.7083333!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.7916667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 7.25!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "18. National Guard or Reserve"
        Me.Label7.Top = 2.208!
        Me.Label7.Width = 0.75!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.7916667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 8.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label8.Tag = ""
        Me.Label8.Text = "19. Family Homeless Status"
        Me.Label8.Top = 2.208!
        Me.Label8.Width = 1.208333!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.25!
        Me.Shape2.Left = 6.541667!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 2.999667!
        Me.Shape2.Width = 0.7083333!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.625!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.458!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label9.Tag = ""
        Me.Label9.Text = "f. Other Income Source? (Y/N)"
        Me.Label9.Top = 2.374!
        Me.Label9.Width = 1.083333!
        '
        'Shape5
        '
        Me.Shape5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Height = 0.25!
        Me.Shape5.Left = 5.458!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape5.Tag = ""
        Me.Shape5.Top = 2.999001!
        Me.Shape5.Width = 1.083333!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "OtherIncome"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 5.499667!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "OtherIncome"
        Me.TextBox4.Top = 3.040668!
        Me.TextBox4.Width = 1.0!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label400, Me.Line401, Me.Line402, Me.Label403})
        Me.GroupFooter2.Height = 0.6667!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label400
        '
        Me.Label400.Height = 0.6041667!
        Me.Label400.HyperLink = Nothing
        Me.Label400.Left = 0.0!
        Me.Label400.Name = "Label400"
        Me.Label400.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label400.Tag = ""
        Me.Label400.Text = resources.GetString("Label400.Text")
        Me.Label400.Top = 0.0!
        Me.Label400.Width = 10.45833!
        '
        'Line401
        '
        Me.Line401.Height = 0.0!
        Me.Line401.Left = 0.875!
        Me.Line401.LineWeight = 0.0!
        Me.Line401.Name = "Line401"
        Me.Line401.Tag = ""
        Me.Line401.Top = 0.5833333!
        Me.Line401.Width = 4.75!
        Me.Line401.X1 = 0.875!
        Me.Line401.X2 = 5.625!
        Me.Line401.Y1 = 0.5833333!
        Me.Line401.Y2 = 0.5833333!
        '
        'Line402
        '
        Me.Line402.Height = 0.0!
        Me.Line402.Left = 6.166667!
        Me.Line402.LineWeight = 0.0!
        Me.Line402.Name = "Line402"
        Me.Line402.Tag = ""
        Me.Line402.Top = 0.5833333!
        Me.Line402.Width = 1.416666!
        Me.Line402.X1 = 6.166667!
        Me.Line402.X2 = 7.583333!
        Me.Line402.Y1 = 0.5833333!
        Me.Line402.Y2 = 0.5833333!
        '
        'Label403
        '
        Me.Label403.Height = 0.25!
        Me.Label403.HyperLink = Nothing
        Me.Label403.Left = 5.677083!
        Me.Label403.Name = "Label403"
        Me.Label403.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label403.Tag = ""
        Me.Label403.Text = "Date:"
        Me.Label403.Top = 0.3958333!
        Me.Label403.Width = 0.5416667!
        '
        'GroupHeader3
        '
        Me.GroupHeader3.BackColor = System.Drawing.Color.White
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label237, Me.Label238, Me.Label246, Me.Label247, Me.Label248, Me.Label249, Me.Label250, Me.Label251, Me.Label252, Me.Label253, Me.Label259, Me.Label267, Me.Label268, Me.Box270, Me.Box271, Me.CDD801BChildren, Me.Shape1, Me.Label2})
        Me.GroupHeader3.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader3.Height = 1.874306!
        Me.GroupHeader3.Name = "GroupHeader3"
        Me.GroupHeader3.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label237
        '
        Me.Label237.Height = 0.21875!
        Me.Label237.HyperLink = Nothing
        Me.Label237.Left = 0.0!
        Me.Label237.Name = "Label237"
        Me.Label237.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; text-decorati" &
    "on: underline"
        Me.Label237.Tag = ""
        Me.Label237.Text = "II.         DEPENDENT CHILDREN RECEIVING CHILD CARE SERVICES"
        Me.Label237.Top = 0.0!
        Me.Label237.Width = 6.291667!
        '
        'Label238
        '
        Me.Label238.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label238.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label238.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label238.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label238.Height = 0.375!
        Me.Label238.HyperLink = Nothing
        Me.Label238.Left = 0.0!
        Me.Label238.Name = "Label238"
        Me.Label238.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label238.Tag = ""
        Me.Label238.Text = "1. Child's Name(s)"
        Me.Label238.Top = 0.375!
        Me.Label238.Width = 3.541667!
        '
        'Label246
        '
        Me.Label246.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label246.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label246.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label246.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label246.Height = 0.875!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 0.0!
        Me.Label246.Name = "Label246"
        Me.Label246.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label246.Tag = ""
        Me.Label246.Text = "Last Name"
        Me.Label246.Top = 0.75!
        Me.Label246.Width = 1.75!
        '
        'Label247
        '
        Me.Label247.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label247.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label247.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label247.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label247.Height = 0.875!
        Me.Label247.HyperLink = Nothing
        Me.Label247.Left = 1.75!
        Me.Label247.Name = "Label247"
        Me.Label247.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label247.Tag = ""
        Me.Label247.Text = "First Name and Middle Initial"
        Me.Label247.Top = 0.75!
        Me.Label247.Width = 1.791667!
        '
        'Label248
        '
        Me.Label248.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label248.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label248.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label248.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label248.Height = 0.375!
        Me.Label248.HyperLink = Nothing
        Me.Label248.Left = 4.291667!
        Me.Label248.Name = "Label248"
        Me.Label248.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label248.Tag = ""
        Me.Label248.Text = "3. Child's Race"
        Me.Label248.Top = 0.375!
        Me.Label248.Width = 3.75!
        '
        'Label249
        '
        Me.Label249.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label249.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label249.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label249.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label249.Height = 1.25!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 3.541667!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label249.Tag = ""
        Me.Label249.Text = "2, Ethnicity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hispanic or Latino orgin)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Y/N)"
        Me.Label249.Top = 0.375!
        Me.Label249.Width = 0.75!
        '
        'Label250
        '
        Me.Label250.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label250.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label250.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label250.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label250.Height = 0.875!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 4.291667!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label250.Tag = ""
        Me.Label250.Text = "a." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "American" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Indian or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alaskan" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Native" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Y/N)"
        Me.Label250.Top = 0.75!
        Me.Label250.Width = 0.75!
        '
        'Label251
        '
        Me.Label251.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label251.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label251.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label251.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label251.Height = 0.875!
        Me.Label251.HyperLink = Nothing
        Me.Label251.Left = 5.041667!
        Me.Label251.Name = "Label251"
        Me.Label251.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label251.Tag = ""
        Me.Label251.Text = "b." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Asian" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Y/N)"
        Me.Label251.Top = 0.75!
        Me.Label251.Width = 0.75!
        '
        'Label252
        '
        Me.Label252.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label252.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label252.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label252.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label252.Height = 0.875!
        Me.Label252.HyperLink = Nothing
        Me.Label252.Left = 5.791667!
        Me.Label252.Name = "Label252"
        Me.Label252.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label252.Tag = ""
        Me.Label252.Text = "c." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Black or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "African" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "American" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Y/N)"
        Me.Label252.Top = 0.75!
        Me.Label252.Width = 0.75!
        '
        'Label253
        '
        Me.Label253.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label253.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label253.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label253.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label253.Height = 0.875!
        Me.Label253.HyperLink = Nothing
        Me.Label253.Left = 6.541667!
        Me.Label253.Name = "Label253"
        Me.Label253.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label253.Tag = ""
        Me.Label253.Text = "d." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Native" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hawaiian" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Other" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pacific" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Islander" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Y/N)"
        Me.Label253.Top = 0.75!
        Me.Label253.Width = 0.75!
        '
        'Label259
        '
        Me.Label259.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label259.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label259.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label259.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label259.Height = 0.875!
        Me.Label259.HyperLink = Nothing
        Me.Label259.Left = 7.291667!
        Me.Label259.Name = "Label259"
        Me.Label259.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label259.Tag = ""
        Me.Label259.Text = "e." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Caucasian" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Y/N)"
        Me.Label259.Top = 0.75!
        Me.Label259.Width = 0.75!
        '
        'Label267
        '
        Me.Label267.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label267.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label267.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label267.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label267.Height = 0.375!
        Me.Label267.HyperLink = Nothing
        Me.Label267.Left = 8.041667!
        Me.Label267.Name = "Label267"
        Me.Label267.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label267.Tag = ""
        Me.Label267.Text = "4. Child's" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gender" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(M/F)"
        Me.Label267.Top = 0.375!
        Me.Label267.Width = 0.9583333!
        '
        'Label268
        '
        Me.Label268.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label268.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label268.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label268.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label268.Height = 0.375!
        Me.Label268.HyperLink = Nothing
        Me.Label268.Left = 9.0!
        Me.Label268.Name = "Label268"
        Me.Label268.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label268.Tag = ""
        Me.Label268.Text = "5. Date of Birth" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(MM/DD/YYYY)"
        Me.Label268.Top = 0.375!
        Me.Label268.Width = 0.875!
        '
        'Box270
        '
        Me.Box270.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box270.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box270.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box270.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box270.Height = 0.875!
        Me.Box270.Left = 8.041667!
        Me.Box270.Name = "Box270"
        Me.Box270.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box270.Tag = ""
        Me.Box270.Top = 0.75!
        Me.Box270.Width = 0.9583333!
        '
        'Box271
        '
        Me.Box271.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box271.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box271.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box271.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box271.Height = 0.875!
        Me.Box271.Left = 9.0!
        Me.Box271.Name = "Box271"
        Me.Box271.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box271.Tag = ""
        Me.Box271.Top = 0.75!
        Me.Box271.Width = 0.875!
        '
        'CDD801BChildren
        '
        Me.CDD801BChildren.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CDD801BChildren.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CDD801BChildren.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CDD801BChildren.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CDD801BChildren.CloseBorder = False
        Me.CDD801BChildren.Height = 0.2493056!
        Me.CDD801BChildren.Left = 0.0!
        Me.CDD801BChildren.Name = "CDD801BChildren"
        Me.CDD801BChildren.Report = Nothing
        Me.CDD801BChildren.ReportName = "rptCDD801B_Children"
        Me.CDD801BChildren.Top = 1.625!
        Me.CDD801BChildren.Width = 10.45833!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.875!
        Me.Shape1.Left = 9.875!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.75!
        Me.Shape1.Width = 0.5833!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.375!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 9.875!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label2.Tag = ""
        Me.Label2.Text = "6. Child " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Has IEP"
        Me.Label2.Top = 0.375!
        Me.Label2.Width = 0.5833!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label363, Me.Line364, Me.Line365, Me.Line366, Me.Line367, Me.Line368})
        Me.GroupFooter3.Height = 1.0833!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'Label363
        '
        Me.Label363.Height = 0.21875!
        Me.Label363.HyperLink = Nothing
        Me.Label363.Left = 0.0!
        Me.Label363.Name = "Label363"
        Me.Label363.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label363.Tag = ""
        Me.Label363.Text = "COMMENTS ON DATA BY ITEM NUMBER/LETTER:"
        Me.Label363.Top = 0.0!
        Me.Label363.Width = 7.583333!
        '
        'Line364
        '
        Me.Line364.Height = 0.0!
        Me.Line364.Left = 4.375!
        Me.Line364.LineWeight = 0.0!
        Me.Line364.Name = "Line364"
        Me.Line364.Tag = ""
        Me.Line364.Top = 0.1666667!
        Me.Line364.Width = 6.04167!
        Me.Line364.X1 = 4.375!
        Me.Line364.X2 = 10.41667!
        Me.Line364.Y1 = 0.1666667!
        Me.Line364.Y2 = 0.1666667!
        '
        'Line365
        '
        Me.Line365.Height = 0.0!
        Me.Line365.Left = 0.04166668!
        Me.Line365.LineWeight = 0.0!
        Me.Line365.Name = "Line365"
        Me.Line365.Tag = ""
        Me.Line365.Top = 0.375!
        Me.Line365.Width = 10.375!
        Me.Line365.X1 = 0.04166668!
        Me.Line365.X2 = 10.41667!
        Me.Line365.Y1 = 0.375!
        Me.Line365.Y2 = 0.375!
        '
        'Line366
        '
        Me.Line366.Height = 0.0!
        Me.Line366.Left = 0.04166668!
        Me.Line366.LineWeight = 0.0!
        Me.Line366.Name = "Line366"
        Me.Line366.Tag = ""
        Me.Line366.Top = 0.5833333!
        Me.Line366.Width = 10.375!
        Me.Line366.X1 = 0.04166668!
        Me.Line366.X2 = 10.41667!
        Me.Line366.Y1 = 0.5833333!
        Me.Line366.Y2 = 0.5833333!
        '
        'Line367
        '
        Me.Line367.Height = 0.0!
        Me.Line367.Left = 0.04166668!
        Me.Line367.LineWeight = 0.0!
        Me.Line367.Name = "Line367"
        Me.Line367.Tag = ""
        Me.Line367.Top = 0.7916667!
        Me.Line367.Width = 10.375!
        Me.Line367.X1 = 0.04166668!
        Me.Line367.X2 = 10.41667!
        Me.Line367.Y1 = 0.7916667!
        Me.Line367.Y2 = 0.7916667!
        '
        'Line368
        '
        Me.Line368.Height = 0.0!
        Me.Line368.Left = 0.04166668!
        Me.Line368.LineWeight = 0.0!
        Me.Line368.Name = "Line368"
        Me.Line368.Tag = ""
        Me.Line368.Top = 1.0!
        Me.Line368.Width = 10.375!
        Me.Line368.X1 = 0.04166668!
        Me.Line368.X2 = 10.41667!
        Me.Line368.Y1 = 1.0!
        Me.Line368.Y2 = 1.0!
        '
        'GroupHeader4
        '
        Me.GroupHeader4.BackColor = System.Drawing.Color.White
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.CDD801BChildrenSchedule, Me.Label307, Me.Label308, Me.Label309, Me.Label310, Me.Label311, Me.Label312, Me.Label313, Me.Label347, Me.Label348, Me.Label349, Me.Label350, Me.Label3, Me.Label4})
        Me.GroupHeader4.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader4.Height = 1.291667!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'CDD801BChildrenSchedule
        '
        Me.CDD801BChildrenSchedule.CloseBorder = False
        Me.CDD801BChildrenSchedule.Height = 0.2076389!
        Me.CDD801BChildrenSchedule.Left = 0.0!
        Me.CDD801BChildrenSchedule.Name = "CDD801BChildrenSchedule"
        Me.CDD801BChildrenSchedule.Report = Nothing
        Me.CDD801BChildrenSchedule.ReportName = "rptCDD801B_ChildrenSchedule"
        Me.CDD801BChildrenSchedule.Top = 1.041667!
        Me.CDD801BChildrenSchedule.Width = 10.45833!
        '
        'Label307
        '
        Me.Label307.Height = 0.21875!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.0!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; text-decorati" &
    "on: underline"
        Me.Label307.Tag = ""
        Me.Label307.Text = "II.         DEPENDENT CHILDREN RECEIVING CHILD CARE SERVICES (continued)"
        Me.Label307.Top = 0.0!
        Me.Label307.Width = 7.583333!
        '
        'Label308
        '
        Me.Label308.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label308.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label308.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label308.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label308.Height = 0.1666667!
    End Sub

End Class
