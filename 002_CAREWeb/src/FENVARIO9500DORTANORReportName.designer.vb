Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FENVARIO9500DORTANORReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FENVARIO9500DORTANORReport))
        ' 
        ' lblNoNonCertifiedChildren_First
        ' 
        Me.lblNoNonCertifiedChildren_First.Name = "lblNoNonCertifiedChildren_First"
        Me.lblNoNonCertifiedChildren_First.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblNoNonCertifiedChildren_First.Tag = ""
        Me.lblNoNonCertifiedChildren_First.Text = ""
        Me.lblNoNonCertifiedChildren_First.Top = 0.019F
        Me.lblNoNonCertifiedChildren_First.Width = 7.354F
        ' 
        ' lblNoNonCertifiedChildren
        ' 
        Me.lblNoNonCertifiedChildren.Height = 0.15625F
        Me.lblNoNonCertifiedChildren.HyperLink = Nothing
        Me.lblNoNonCertifiedChildren.Left = 0.36F
        Me.lblNoNonCertifiedChildren.Name = "lblNoNonCertifiedChildren"
        Me.lblNoNonCertifiedChildren.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblNoNonCertifiedChildren.Tag = ""
        Me.lblNoNonCertifiedChildren.Text = ""
        Me.lblNoNonCertifiedChildren.Top = 0.175F
        Me.lblNoNonCertifiedChildren.Width = 7.346F
        ' 
        ' Shape3
        ' 
        Me.Shape3.Height = 0.125F
        Me.Shape3.Left = 0.042F
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999F, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0.05F
        Me.Shape3.Width = 0.125F
        ' 
        ' txtCertFlag_Footer
        ' 
        Me.txtCertFlag_Footer.DataField = "Certified"
        Me.txtCertFlag_Footer.Height = 0.1666667F
        Me.txtCertFlag_Footer.Left = 3.011F
        Me.txtCertFlag_Footer.Name = "txtCertFlag_Footer"
        Me.txtCertFlag_Footer.Style = "background-color: #CCFFFF; color: Black; font-size: 8pt; font-weight: bold; text" & "-align: left"
        Me.txtCertFlag_Footer.Tag = ""
        Me.txtCertFlag_Footer.Text = "Certified"
        Me.txtCertFlag_Footer.Top = 0.05199999F
        Me.txtCertFlag_Footer.Visible = False
        Me.txtCertFlag_Footer.Width = 0.369F
        ' 
        ' GroupHeader1
        ' 
        Me.GroupHeader1.Height = 0F
        Me.GroupHeader1.Name = "GroupHeader1"
        ' 
        ' Section10Footer
        ' 
        Me.Section10Footer.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape16, Me.Shape14, Me.Shape15, Me.Label11, Me.Label9, Me.Shape20, Me.Shape21, Me.TextBox88, Me.Label10, Me.Shape18, Me.Shape13, Me.TextBox97, Me.TextBox96, Me.TextBox95, Me.TextBox90, Me.Label77, Me.Label78, Me.Label76, Me.Label105, Me.TextBox127, Me.TextBox117, Me.TextBox107, Me.TextBox91, Me.Label82, Me.TextBox93, Me.TextBox92, Me.TextBox89, Me.TextBox94, Me.Label83, Me.Label90, Me.Label95, Me.Label96, Me.Label97, Me.Label98, Me.Label99, Me.Label100, Me.Label101, Me.Label102, Me.Label103, Me.Label104, Me.TextBox98, Me.TextBox99, Me.TextBox100, Me.TextBox101, Me.TextBox102, Me.TextBox103, Me.TextBox104, Me.TextBox105, Me.TextBox106, Me.TextBox108, Me.TextBox109, Me.TextBox110, Me.TextBox111, Me.TextBox112, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox118, Me.TextBox119, Me.TextBox120, Me.TextBox121, Me.TextBox122, Me.TextBox123, Me.TextBox124, Me.TextBox125, Me.TextBox126, Me.Line58, Me.Line53, Me.Line54, Me.Line56, Me.Line48, Me.Line49, Me.Line52, Me.Line51, Me.Line47, Me.Line46, Me.Line44, Me.Line70, Me.Shape17, Me.Label7, Me.Label8, Me.Label12})
        Me.Section10Footer.Height = 4.894168F
        Me.Section10Footer.Name = "Section10Footer"
        Me.Section10Footer.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        ' 
        ' Shape16
        ' 
        Me.Shape16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape16.Height = 2.41F
        Me.Shape16.Left = 0.01200002F
        Me.Shape16.Name = "Shape16"
        Me.Shape16.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10F, Nothing, Nothing, Nothing, Nothing)
        Me.Shape16.Tag = ""
        Me.Shape16.Top = 2.408F
        Me.Shape16.Width = 10.622F
        ' 
        ' Shape14
        ' 
        Me.Shape14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape14.Height = 3.051F
        Me.Shape14.Left = 8.01F
        Me.Shape14.Name = "Shape14"
        Me.Shape14.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10F, Nothing, Nothing, Nothing, Nothing)
        Me.Shape14.Tag = ""
        Me.Shape14.Top = 1.767F
        Me.Shape14.Width = 1.351F
        ' 
        ' Shape15
        ' 
        Me.Shape15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape15.Height = 3.051F
        Me.Shape15.Left = 6.569F
        Me.Shape15.Name = "Shape15"
        Me.Shape15.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10F, Nothing, Nothing, Nothing, Nothing)
        Me.Shape15.Tag = ""
        Me.Shape15.Top = 1.767F
        Me.Shape15.Width = 1.438F
        ' 
        ' Label11
        ' 
        Me.Label11.Height = 0.463917F
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 8.02F
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label11.Tag = ""
        Me.Label11.Text = vbCrLf & "Current Period"
        Me.Label11.Top = 0.04199982F
        Me.Label11.Width = 1.366F
        ' 
        ' Label9
        ' 
        Me.Label9.Height = 0.463917F
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 6.567F
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Cumulative" & vbCrLf & "Prior Period"
        Me.Label9.Top = 0.04199982F
        Me.Label9.Width = 1.416F
        ' 
        ' Shape20
        ' 
        Me.Shape20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape20.Height = 1.584F
        Me.Shape20.Left = 8.022F
        Me.Shape20.Name = "Shape20"
        Me.Shape20.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10F, Nothing, Nothing, Nothing, Nothing)
        Me.Shape20.Tag = ""
        Me.Shape20.Top = 0.042F
        Me.Shape20.Width = 1.366F
        ' 
        ' Shape21
        ' 
        Me.Shape21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape21.Height = 1.584F
        Me.Shape21.Left = 6.569F
        Me.Shape21.Name = "Shape21"
        Me.Shape21.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10F, Nothing, Nothing, Nothing, Nothing)
        Me.Shape21.Tag = ""
        Me.Shape21.Top = 0.042F
        Me.Shape21.Width = 1.453F
        ' 
        ' TextBox88
        ' 
        Me.TextBox88.DataField = "SectionVTotalSupplementalRevenuePrior"
        Me.TextBox88.Height = 0.226F
        Me.TextBox88.Left = 6.749F
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.OutputFormat = resources.GetString("TextBox88.OutputFormat")
        Me.TextBox88.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox88.Tag = ""
        Me.TextBox88.Text = "=[txtSectionVEnhancementFundingPrior]+[txtSectionVOtherPrior]"
        Me.TextBox88.Top = 1.4F
        Me.TextBox88.Width = 1.042F
        ' 
        ' Label10
        ' 
        Me.Label10.Height = 0.463917F
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 9.386F
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Cumulative" & vbCrLf & "Fiscal Year"
        Me.Label10.Top = 0.04199982F
        Me.Label10.Width = 1.207001F
        ' 
        ' Shape18
        ' 
        Me.Shape18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape18.Height = 1.336F
        Me.Shape18.Left = 9.388F
        Me.Shape18.Name = "Shape18"
        Me.Shape18.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10F, Nothing, Nothing, Nothing, Nothing)
        Me.Shape18.Tag = ""
        Me.Shape18.Top = 0.042F
        Me.Shape18.Width = 1.246001F
        ' 
        ' Shape13
        ' 
        Me.Shape13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape13.Height = 3.051F
        Me.Shape13.Left = 9.361F
        Me.Shape13.Name = "Shape13"
        Me.Shape13.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10F, Nothing, Nothing, Nothing, Nothing)
        Me.Shape13.Tag = ""
        Me.Shape13.Top = 1.767F
        Me.Shape13.Width = 1.273F
        ' 
        ' TextBox97
        ' 
        Me.TextBox97.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox97.DataField = "SectionVEnhancementFundingTotal"
        Me.TextBox97.Height = 0.1873336F
        Me.TextBox97.Left = 9.439334F
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.OutputFormat = resources.GetString("TextBox97.OutputFormat")
        Me.TextBox97.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox97.Tag = ""
        Me.TextBox97.Text = "=[txtSectionVEnhancementFundingPrior]+[txtSectionVEnhancementFundingCurrent]"
        Me.TextBox97.Top = 0.5783336F
        Me.TextBox97.Width = 1.165666F
        ' 
        ' TextBox96
        ' 
        Me.TextBox96.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox96.DataField = "SectionVEnhancementFundingCurrent"
        Me.TextBox96.Height = 0.1873336F
        Me.TextBox96.Left = 8.074333F
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.OutputFormat = resources.GetString("TextBox96.OutputFormat")
        Me.TextBox96.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox96.Tag = ""
        Me.TextBox96.Text = "SectionVEnhancementFundingCurrent"
        Me.TextBox96.Top = 0.5783336F
        Me.TextBox96.Width = 1.186666F
        ' 
        ' TextBox95
        ' 
        Me.TextBox95.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox95.DataField = "SectionVEnhancementFundingPrior"
        Me.TextBox95.Height = 0.1873336F
        Me.TextBox95.Left = 6.718335F
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.OutputFormat = resources.GetString("TextBox95.OutputFormat")
        Me.TextBox95.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox95.Tag = ""
        Me.TextBox95.Text = "SectionVEnhancementFundingPrior"
        Me.TextBox95.Top = 0.5783336F
        Me.TextBox95.Width = 1.041667F
        ' 
        ' TextBox90
        ' 
        Me.TextBox90.DataField = "SectionVTotalSupplementalRevenueTotal"
        Me.TextBox90.Height = 0.226F
        Me.TextBox90.Left = 9.47F
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.OutputFormat = resources.GetString("TextBox90.OutputFormat")
        Me.TextBox90.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox90.Tag = ""
        Me.TextBox90.Text = "=[txtSectionVTotalSupplementalRevenuePrior]+[txtSectionVTotalSupplementalRevenueC" & "urrent]"
        Me.TextBox90.Top = 1.4F
        Me.TextBox90.Width = 1.135333F
        ' 
        ' Label77
        ' 
        Me.Label77.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Height = 0.4836668F
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.012F
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label77.Tag = ""
        Me.Label77.Text = ""
        Me.Label77.Top = 0.042F
        Me.Label77.Width = 6.557F
        ' 
        ' Label78
        ' 
        Me.Label78.Height = 0.1850001F
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0.031F
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char" & "-set: 0"
        Me.Label78.Tag = ""
        Me.Label78.Text = "Total Supplemental Revenue"
        Me.Label78.Top = 1.441F
        Me.Label78.Width = 6.527F
        ' 
        ' Label76
        ' 
        Me.Label76.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Height = 0.6413332F
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 0F
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label76.Tag = ""
        Me.Label76.Text = ""
        Me.Label76.Top = 1.767F
        Me.Label76.Width = 6.569F
        ' 
        ' Label105
        ' 
        Me.Label105.Height = 0.1666667F
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.031F
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: right; ddo-char" & "-set: 0"
        Me.Label105.Tag = ""
        Me.Label105.Text = "Total Supplemental Expenses"
        Me.Label105.Top = 4.618F
        Me.Label105.Width = 6.387F
        ' 
        ' TextBox127
        ' 
        Me.TextBox127.DataField = "SectionVITotalSupplementalExpensesTotal"
        Me.TextBox127.Height = 0.167F
        Me.TextBox127.Left = 9.521999F
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.OutputFormat = resources.GetString("TextBox127.OutputFormat")
        Me.TextBox127.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox127.Tag = ""
        Me.TextBox127.Text = "=[txtSectionVITotalSupplementalExpensesPrior]+[txtSectionVITotalSupplementalExpen" & "sesCurrent]"
        Me.TextBox127.Top = 4.576F
        Me.TextBox127.Width = 1.042F
        ' 
        ' TextBox117
        ' 
        Me.TextBox117.DataField = "SectionVITotalSupplementalExpensesCurrent"
        Me.TextBox117.Height = 0.167F
        Me.TextBox117.Left = 8.258F
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.OutputFormat = resources.GetString("TextBox117.OutputFormat")
        Me.TextBox117.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox117.Tag = ""
        Me.TextBox117.Text = resources.GetString("TextBox117.Text")
        Me.TextBox117.Top = 4.618F
        Me.TextBox117.Width = 1.042F
        ' 
        ' TextBox107
        ' 
        Me.TextBox107.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox107.DataField = "SectionVITotalSupplementalExpensesPrior"
        Me.TextBox107.Height = 0.167F
        Me.TextBox107.Left = 6.665F
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.OutputFormat = resources.GetString("TextBox107.OutputFormat")
        Me.TextBox107.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox107.Tag = ""
        Me.TextBox107.Text = resources.GetString("TextBox107.Text")
        Me.TextBox107.Top = 4.618F
        Me.TextBox107.Width = 1.252F
        ' 
        ' TextBox91
        ' 
        Me.TextBox91.DataField = "SectionVOtherDescription"
        Me.TextBox91.Height = 0.229F
        Me.TextBox91.Left = 0.619F
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; white-spa" & "ce: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.TextBox91.Tag = ""
        Me.TextBox91.Text = "SectionVOtherDescription"
        Me.TextBox91.Top = 0.8880001F
        Me.TextBox91.Width = 4.166667F
        ' 
        ' Label82
        ' 
        Me.Label82.Height = 0.229F
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.03066649F
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" & "set: 0"
        Me.Label82.Tag = ""
        Me.Label82.Text = "Other:"
        Me.Label82.Top = 0.8876665F
        Me.Label82.Width = 0.5543336F
        ' 
        ' TextBox93
        ' 
        Me.TextBox93.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox93.DataField = "SectionVOtherCurrent"
        Me.TextBox93.Height = 0.229F
        Me.TextBox93.Left = 8.105F
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.OutputFormat = resources.GetString("TextBox93.OutputFormat")
        Me.TextBox93.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox93.Tag = ""
        Me.TextBox93.Text = "SectionVOtherCurrent"
        Me.TextBox93.Top = 0.8880001F
        Me.TextBox93.Width = 1.186666F
        ' 
        ' TextBox92
        ' 
        Me.TextBox92.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox92.DataField = "SectionVOtherPrior"
        Me.TextBox92.Height = 0.229F
        Me.TextBox92.Left = 6.749001F
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.OutputFormat = resources.GetString("TextBox92.OutputFormat")
        Me.TextBox92.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox92.Tag = ""
        Me.TextBox92.Text = "SectionVOtherPrior"
        Me.TextBox92.Top = 0.8880001F
        Me.TextBox92.Width = 1.041667F
        ' 
        ' TextBox89
        ' 
        Me.TextBox89.DataField = "SectionVTotalSupplementalRevenueCurrent"
        Me.TextBox89.Height = 0.226F
        Me.TextBox89.Left = 8.105F
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.OutputFormat = resources.GetString("TextBox89.OutputFormat")
        Me.TextBox89.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox89.Tag = ""
        Me.TextBox89.Text = "=[txtSectionVEnhancementFundingCurrent]+[txtSectionVOtherCurrent]"
        Me.TextBox89.Top = 1.4F
        Me.TextBox89.Width = 1.187F
        ' 
        ' TextBox94
        ' 
        Me.TextBox94.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox94.DataField = "SectionVOtherTotal"
        Me.TextBox94.Height = 0.229F
        Me.TextBox94.Left = 9.47F
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.OutputFormat = resources.GetString("TextBox94.OutputFormat")
        Me.TextBox94.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox94.Tag = ""
        Me.TextBox94.Text = "=[txtSectionVOtherPrior]+[txtSectionVOtherCurrent]"
        Me.TextBox94.Top = 0.8880001F
        Me.TextBox94.Width = 1.135F
        ' 
        ' Label83
        ' 
        Me.Label83.Height = 0.1873336F
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0F
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" & "set: 0"
        Me.Label83.Tag = ""
        Me.Label83.Text = "Enhancement Funding"
        Me.Label83.Top = 0.578F
        Me.Label83.Width = 2.083333F
        ' 
        ' Label90
        ' 
        Me.Label90.Height = 0.1979167F
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 0.042F
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label90.Tag = ""
        Me.Label90.Text = "Supplemental Revenue"
        Me.Label90.Top = 0.1510001F
        Me.Label90.Width = 6.433001F
        ' 
        ' Label95
        ' 
        Me.Label95.Height = 0.223F
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 0.031F
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label95.Tag = ""
        Me.Label95.Text = "Supplemental Expenses"
        Me.Label95.Top = 2.029F
        Me.Label95.Width = 6.444F
        ' 
        ' Label96
        ' 
        Me.Label96.Height = 0.1869998F
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 0.043F
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" & "set: 0"
        Me.Label96.Tag = ""
        Me.Label96.Text = "1000 Certificated Salaries"
        Me.Label96.Top = 2.442F
        Me.Label96.Width = 4.208333F
        ' 
        ' Label97
        ' 
        Me.Label97.Height = 0.1849997F
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 0.043F
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" & "set: 0"
        Me.Label97.Tag = ""
        Me.Label97.Text = "2000 Classified Salaries"
        Me.Label97.Top = 2.723F
        Me.Label97.Width = 4.208333F
        ' 
        ' Label98
        ' 
        Me.Label98.Height = 0.1769998F
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 0.043F
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" & "set: 0"
        Me.Label98.Tag = ""
        Me.Label98.Text = "3000 Employee Benefits"
        Me.Label98.Top = 2.984F
        Me.Label98.Width = 4.208333F
        ' 
        ' Label99
        ' 
        Me.Label99.Height = 0.1559999F
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 0.043F
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" & "set: 0"
        Me.Label99.Tag = ""
        Me.Label99.Text = "4000 Books and Supplies"
        Me.Label99.Top = 3.235F
        Me.Label99.Width = 4.208333F
        ' 
        ' Label100
        ' 
        Me.Label100.Height = 0.1769998F
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 0.036F
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" & "set: 0"
        Me.Label100.Tag = ""
        Me.Label100.Text = "5000 Services and Other Operating Expenses"
        Me.Label100.Top = 3.464F
        Me.Label100.Width = 4.208333F
        ' 
        ' Label101
        ' 
        Me.Label101.Height = 0.1559999F
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 0.036F
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" & "set: 0"
        Me.Label101.Tag = ""
        Me.Label101.Text = "6000 Other Approved Capital Outlay"
        Me.Label101.Top = 3.681F
        Me.Label101.Width = 2.494F
        ' 
        ' Label102
        ' 
        Me.Label102.Height = 0.1669998F
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 0.036F
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label102.Tag = ""
        Me.Label102.Text = "Depreciation or Use Allowance"
        Me.Label102.Top = 3.89F
        Me.Label102.Width = 4.208333F
        ' 
        ' Label103
        ' 
        Me.Label103.Height = 0.1880002F
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 0.042F
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" & "set: 0"
        Me.Label103.Tag = ""
        Me.Label103.Text = "Indirect Costs "
        Me.Label103.Top = 4.14F
        Me.Label103.Width = 1.735F
        ' 
        ' Label104
        ' 
        Me.Label104.Height = 0.1666667F
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 0.031F
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" & "xt-align: left; ddo-char-set: 0"
        Me.Label104.Tag = ""
        Me.Label104.Text = "Non-Reimbursable Expenses 6100-6500 Non-reimbursable Capital Outlay"
        Me.Label104.Top = 4.38F
        Me.Label104.Width = 4.468F
        ' 
        ' TextBox98
        ' 
        Me.TextBox98.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox98.DataField = "SectionVICertificatedSalariesPrior"
        Me.TextBox98.Height = 0.1869998F
        Me.TextBox98.Left = 6.665332F
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.OutputFormat = resources.GetString("TextBox98.OutputFormat")
        Me.TextBox98.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox98.Tag = ""
        Me.TextBox98.Text = "SectionVICertificatedSalariesPrior"
        Me.TextBox98.Top = 2.442F
        Me.TextBox98.Width = 1.251668F
        ' 
        ' TextBox99
        ' 
        Me.TextBox99.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox99.DataField = "SectionVIClassifiedSalariesPrior"
        Me.TextBox99.Height = 0.1660004F
        Me.TextBox99.Left = 6.665F
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.OutputFormat = resources.GetString("TextBox99.OutputFormat")
        Me.TextBox99.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox99.Tag = ""
        Me.TextBox99.Text = "SectionVIClassifiedSalariesPrior"
        Me.TextBox99.Top = 2.723F
        Me.TextBox99.Width = 1.252F
        ' 
        ' TextBox100
        ' 
        Me.TextBox100.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox100.DataField = "SectionVIEmployeeBenefitsPrior"
        Me.TextBox100.Height = 0.1769998F
        Me.TextBox100.Left = 6.665F
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.OutputFormat = resources.GetString("TextBox100.OutputFormat")
        Me.TextBox100.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox100.Tag = ""
        Me.TextBox100.Text = "SectionVIEmployeeBenefitsPrior"
        Me.TextBox100.Top = 2.984F
        Me.TextBox100.Width = 1.252F
        ' 
        ' TextBox101
        ' 
        Me.TextBox101.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox101.DataField = "SectionVIBooksAndSuppliesPrior"
        Me.TextBox101.Height = 0.1560001F
        Me.TextBox101.Left = 6.675F
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.OutputFormat = resources.GetString("TextBox101.OutputFormat")
        Me.TextBox101.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox101.Tag = ""
        Me.TextBox101.Text = "SectionVIBooksAndSuppliesPrior"
        Me.TextBox101.Top = 3.235F
        Me.TextBox101.Width = 1.252F
        ' 
        ' TextBox102
        ' 
        Me.TextBox102.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox102.DataField = "SectionVIServicesAndOtherOperatingExpensesPrior"
        Me.TextBox102.Height = 0.1769998F
        Me.TextBox102.Left = 6.665F
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.OutputFormat = resources.GetString("TextBox102.OutputFormat")
        Me.TextBox102.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox102.Tag = ""
        Me.TextBox102.Text = "SectionVIServicesAndOtherOperatingExpensesPrior"
        Me.TextBox102.Top = 3.464F
        Me.TextBox102.Width = 1.252F
        ' 
        ' TextBox103
        ' 
        Me.TextBox103.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox103.DataField = "SectionVIEquipmentCapitalOutlayPrior"
        Me.TextBox103.Height = 0.167F
        Me.TextBox103.Left = 6.665F
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.OutputFormat = resources.GetString("TextBox103.OutputFormat")
        Me.TextBox103.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox103.Tag = ""
        Me.TextBox103.Text = "SectionVIEquipmentCapitalOutlayPrior"
        Me.TextBox103.Top = 3.681F
        Me.TextBox103.Width = 1.252F
        ' 
        ' TextBox104
        ' 
        Me.TextBox104.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox104.DataField = "SectionVIDepreciationOrUseAllowancePrior"
        Me.TextBox104.Height = 0.1670005F
        Me.TextBox104.Left = 6.665F
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.OutputFormat = resources.GetString("TextBox104.OutputFormat")
        Me.TextBox104.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox104.Tag = ""
        Me.TextBox104.Text = "SectionVIDepreciationOrUseAllowancePrior"
        Me.TextBox104.Top = 3.89F
        Me.TextBox104.Width = 1.252F
        ' 
        ' TextBox105
        ' 
        Me.TextBox105.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox105.DataField = "SectionVIIndirectCostsPrior"
        Me.TextBox105.Height = 0.167F
        Me.TextBox105.Left = 6.665F
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.OutputFormat = resources.GetString("TextBox105.OutputFormat")
        Me.TextBox105.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox105.Tag = ""
        Me.TextBox105.Text = "SectionVIIndirectCostsPrior"
        Me.TextBox105.Top = 4.162F
        Me.TextBox105.Width = 1.252F
        ' 
        ' TextBox106
        ' 
        Me.TextBox106.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox106.DataField = "SectionVINonreimbursableCapitalOutlayPrior"
        Me.TextBox106.Height = 0.167F
        Me.TextBox106.Left = 6.665F
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.OutputFormat = resources.GetString("TextBox106.OutputFormat")
        Me.TextBox106.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox106.Tag = ""
        Me.TextBox106.Text = "SectionVINonreimbursableCapitalOutlayPrior"
        Me.TextBox106.Top = 4.38F
        Me.TextBox106.Width = 1.252F
        ' 
        ' TextBox108
        ' 
        Me.TextBox108.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox108.DataField = "SectionVICertificatedSalariesCurrent"
        Me.TextBox108.Height = 0.1869998F
        Me.TextBox108.Left = 8.258F
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.OutputFormat = resources.GetString("TextBox108.OutputFormat")
        Me.TextBox108.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox108.Tag = ""
        Me.TextBox108.Text = "SectionVICertificatedSalariesCurrent"
        Me.TextBox108.Top = 2.442F
        Me.TextBox108.Width = 1.041667F
        ' 
        ' TextBox109
        ' 
        Me.TextBox109.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox109.DataField = "SectionVIClassifiedSalariesCurrent"
        Me.TextBox109.Height = 0.1690004F
        Me.TextBox109.Left = 8.258F
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.OutputFormat = resources.GetString("TextBox109.OutputFormat")
        Me.TextBox109.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox109.Tag = ""
        Me.TextBox109.Text = "SectionVIClassifiedSalariesCurrent"
        Me.TextBox109.Top = 2.723F
        Me.TextBox109.Width = 1.041667F
        ' 
        ' TextBox110
        ' 
        Me.TextBox110.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox110.DataField = "SectionVIEmployeeBenefitsCurrent"
        Me.TextBox110.Height = 0.1769998F
        Me.TextBox110.Left = 8.258F
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.OutputFormat = resources.GetString("TextBox110.OutputFormat")
        Me.TextBox110.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox110.Tag = ""
        Me.TextBox110.Text = "SectionVIEmployeeBenefitsCurrent"
        Me.TextBox110.Top = 2.984F
        Me.TextBox110.Width = 1.041667F
        ' 
        ' TextBox111
        ' 
        Me.TextBox111.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox111.DataField = "SectionVIBooksAndSuppliesCurrent"
        Me.TextBox111.Height = 0.1560001F
        Me.TextBox111.Left = 8.268001F
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.OutputFormat = resources.GetString("TextBox111.OutputFormat")
        Me.TextBox111.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox111.Tag = ""
        Me.TextBox111.Text = "SectionVIBooksAndSuppliesCurrent"
        Me.TextBox111.Top = 3.235F
        Me.TextBox111.Width = 1.041667F
        ' 
        ' TextBox112
        ' 
        Me.TextBox112.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox112.DataField = "SectionVIServicesAndOtherOperatingExpensesCurrent"
        Me.TextBox112.Height = 0.1769998F
        Me.TextBox112.Left = 8.258F
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.OutputFormat = resources.GetString("TextBox112.OutputFormat")
        Me.TextBox112.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox112.Tag = ""
        Me.TextBox112.Text = "SectionVIServicesAndOtherOperatingExpensesCurrent"
        Me.TextBox112.Top = 3.464F
        Me.TextBox112.Width = 1.041667F
        ' 
        ' TextBox113
        ' 
        Me.TextBox113.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox113.DataField = "SectionVIEquipmentCapitalOutlayCurrent"
        Me.TextBox113.Height = 0.167F
        Me.TextBox113.Left = 8.258F
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.OutputFormat = resources.GetString("TextBox113.OutputFormat")
        Me.TextBox113.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TextBox113.Tag = ""
        Me.TextBox113.Text = "SectionVIEquipmentCapitalOutlayCurrent"
        Me.TextBox113.Top = 3.681F
        Me.TextBox113.Width = 1.041667F
        ' 
        ' TextBox114
        ' 
        Me.TextBox114.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox114.DataField = "SectionVIDepreciationOrUseAllowanceCurrent"
    End Sub
End Class
