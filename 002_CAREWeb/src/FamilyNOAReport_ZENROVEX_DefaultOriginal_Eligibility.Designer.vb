<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_ZENROVEX_DefaultOriginal_Eligibility
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultOriginal_Eligibility))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label24, Me.Text3, Me.Label25, Me.Text0, Me.Label1, Me.Text2, Me.Label3, Me.Text4, Me.Label5})
        Me.Detail1.Height = 0.75!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.75!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.0!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "B. Family Eligibility:    (X)"
        Me.Label24.Top = 0.0!
        Me.Label24.Width = 1.958333!
        '
        'Text3
        '
        Me.Text3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text3.DataField = "ChildProtectiveServices"
        Me.Text3.Height = 0.1666667!
        Me.Text3.Left = 0.04166667!
        Me.Text3.Name = "Text3"
        Me.Text3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text3.Tag = "Source=CPS"
        Me.Text3.Text = "ChildProtectiveServices"
        Me.Text3.Top = 0.2083333!
        Me.Text3.Width = 0.1666667!
        '
        'Label25
        '
        Me.Label25.Height = 0.2916667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.25!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Protective" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Services"
        Me.Label25.Top = 0.1666667!
        Me.Label25.Width = 0.625!
        '
        'Text0
        '
        Me.Text0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text0.DataField = "Homeless"
        Me.Text0.Height = 0.1666667!
        Me.Text0.Left = 1.083333!
        Me.Text0.Name = "Text0"
        Me.Text0.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text0.Tag = "Source=HL"
        Me.Text0.Text = "Homeless"
        Me.Text0.Top = 0.5!
        Me.Text0.Width = 0.1666667!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.291667!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Homeless"
        Me.Label1.Top = 0.5!
        Me.Label1.Width = 0.5!
        '
        'Text2
        '
        Me.Text2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text2.DataField = "AFDC"
        Me.Text2.Height = 0.1666667!
        Me.Text2.Left = 1.083333!
        Me.Text2.Name = "Text2"
        Me.Text2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text2.Tag = "Source=AFDC"
        Me.Text2.Text = "AFDC"
        Me.Text2.Top = 0.2083333!
        Me.Text2.Width = 0.1666667!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.291667!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "TANF"
        Me.Label3.Top = 0.2083333!
        Me.Label3.Width = 0.5!
        '
        'Text4
        '
        Me.Text4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text4.DataField = "IncomeEligibility"
        Me.Text4.Height = 0.1666667!
        Me.Text4.Left = 0.04166667!
        Me.Text4.Name = "Text4"
        Me.Text4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.Text4.Tag = "Source=IE"
        Me.Text4.Text = "IncomeEligibility"
        Me.Text4.Top = 0.5!
        Me.Text4.Width = 0.1666667!
        '
        'Label5
        '
        Me.Label5.Height = 0.2604167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.25!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Income" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eligibility"
        Me.Label5.Top = 0.4583333!
        Me.Label5.Width = 0.6666667!
        '
        'FamilyNOAReport_ZENROVEX_DefaultOriginal_Eligibility
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_Eligibility]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: " &
            "10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
