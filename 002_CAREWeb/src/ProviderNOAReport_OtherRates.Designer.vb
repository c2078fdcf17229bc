<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProviderNOAReport_OtherRates
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProviderNOAReport_OtherRates))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.RateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CareTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Description = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Rate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.RateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CareTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Description, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.RateType, Me.CareTime, Me.PaymentType, Me.Description, Me.Rate})
        Me.Detail1.Height = 0.1666667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'RateType
        '
        Me.RateType.DataField = "RateType"
        Me.RateType.Height = 0.1666667!
        Me.RateType.Left = 0.0!
        Me.RateType.Name = "RateType"
        Me.RateType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.RateType.Tag = ""
        Me.RateType.Text = "RateType"
        Me.RateType.Top = 0.0!
        Me.RateType.Width = 1.0!
        '
        'CareTime
        '
        Me.CareTime.DataField = "CareTime"
        Me.CareTime.Height = 0.1666667!
        Me.CareTime.Left = 1.0!
        Me.CareTime.Name = "CareTime"
        Me.CareTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.CareTime.Tag = ""
        Me.CareTime.Text = "CareTime"
        Me.CareTime.Top = 0.0!
        Me.CareTime.Width = 1.0!
        '
        'PaymentType
        '
        Me.PaymentType.DataField = "PaymentType"
        Me.PaymentType.Height = 0.1666667!
        Me.PaymentType.Left = 2.0!
        Me.PaymentType.Name = "PaymentType"
        Me.PaymentType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.PaymentType.Tag = ""
        Me.PaymentType.Text = "PaymentType"
        Me.PaymentType.Top = 0.0!
        Me.PaymentType.Width = 1.0!
        '
        'Description
        '
        Me.Description.DataField = "Description"
        Me.Description.Height = 0.1666667!
        Me.Description.Left = 3.0!
        Me.Description.Name = "Description"
        Me.Description.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.Description.Tag = ""
        Me.Description.Text = "Description"
        Me.Description.Top = 0.0!
        Me.Description.Width = 3.958333!
        '
        'Rate
        '
        Me.Rate.DataField = "Rate"
        Me.Rate.Height = 0.1666667!
        Me.Rate.Left = 6.928!
        Me.Rate.Name = "Rate"
        Me.Rate.OutputFormat = resources.GetString("Rate.OutputFormat")
        Me.Rate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: right; ddo-char-set: 1"
        Me.Rate.Tag = ""
        Me.Rate.Text = "Rate"
        Me.Rate.Top = 0.0!
        Me.Rate.Width = 1.0!
        '
        'ProviderNOAReport_OtherRates
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CARERepor" & _
    "t2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProviderNOA_subOtherRates]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" & _
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.RateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CareTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Description, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents RateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CareTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Description As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Rate As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
