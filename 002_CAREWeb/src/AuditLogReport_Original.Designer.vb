<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuditLogReport_Original
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AuditLogReport_Original))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.ProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Department = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.CostCenter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.MaxAgeLimit = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TotalEncumb = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Text23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Department, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxAgeLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalEncumb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.875!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProgramName, Me.Department, Me.CostCenter, Me.MaxAgeLimit, Me.TotalEncumb, Me.Text22})
        Me.Detail1.Height = 0.2291667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'ProgramName
        '
        Me.ProgramName.DataField = "LogDate"
        Me.ProgramName.Height = 0.1875!
        Me.ProgramName.Left = 0.01041667!
        Me.ProgramName.Name = "ProgramName"
        Me.ProgramName.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.ProgramName.Tag = ""
        Me.ProgramName.Text = "LogDate"
        Me.ProgramName.Top = 0.04166667!
        Me.ProgramName.Width = 1.239583!
        '
        'Department
        '
        Me.Department.DataField = "LogItem"
        Me.Department.Height = 0.1875!
        Me.Department.Left = 1.25!
        Me.Department.Name = "Department"
        Me.Department.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Department.Tag = ""
        Me.Department.Text = "LogItem"
        Me.Department.Top = 0.04166667!
        Me.Department.Width = 2.083333!
        '
        'CostCenter
        '
        Me.CostCenter.DataField = "LogAction"
        Me.CostCenter.Height = 0.1875!
        Me.CostCenter.Left = 3.333333!
        Me.CostCenter.Name = "CostCenter"
        Me.CostCenter.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.CostCenter.Tag = ""
        Me.CostCenter.Text = "LogAction"
        Me.CostCenter.Top = 0.04166667!
        Me.CostCenter.Width = 1.541667!
        '
        'MaxAgeLimit
        '
        Me.MaxAgeLimit.DataField = "LogDetail"
        Me.MaxAgeLimit.Height = 0.1875!
        Me.MaxAgeLimit.Left = 4.875!
        Me.MaxAgeLimit.Name = "MaxAgeLimit"
        Me.MaxAgeLimit.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.MaxAgeLimit.Tag = ""
        Me.MaxAgeLimit.Text = "LogDetail"
        Me.MaxAgeLimit.Top = 0.04166667!
        Me.MaxAgeLimit.Width = 2.958333!
        '
        'TotalEncumb
        '
        Me.TotalEncumb.DataField = "UserID"
        Me.TotalEncumb.Height = 0.1875!
        Me.TotalEncumb.Left = 7.833333!
        Me.TotalEncumb.Name = "TotalEncumb"
        Me.TotalEncumb.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.TotalEncumb.Tag = ""
        Me.TotalEncumb.Text = "UserID"
        Me.TotalEncumb.Top = 0.04166667!
        Me.TotalEncumb.Width = 0.5416667!
        '
        'Text22
        '
        Me.Text22.DataField = "UserName"
        Me.Text22.Height = 0.1875!
        Me.Text22.Left = 8.375!
        Me.Text22.Name = "Text22"
        Me.Text22.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Text22.Tag = ""
        Me.Text22.Text = "UserName"
        Me.Text22.Top = 0.04166667!
        Me.Text22.Width = 1.583333!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.25!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text23, Me.Label24})
        Me.ReportFooter.Height = 0.25!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Text23
        '
        Me.Text23.Height = 0.1979167!
        Me.Text23.Left = 1.270833!
        Me.Text23.Name = "Text23"
        Me.Text23.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" & _
            "ext-align: left"
        Me.Text23.Tag = ""
        Me.Text23.DataField = "LogItem"
        Me.Text23.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text23.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text23.Text = "LogItem"
        Me.Text23.Top = 0.0!
        Me.Text23.Width = 2.135417!
        '
        'Label24
        '
        Me.Label24.Height = 0.2291667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.0!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" & _
            "ext-align: left"
        Me.Label24.Tag = "DetachedLabel"
        Me.Label24.Text = "Total Log Items:"
        Me.Label24.Top = 0.0!
        Me.Label24.Width = 1.239583!
        '
        'AuditLogReport_Original
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" & _
            "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptAuditLogOriginal]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Department, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostCenter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxAgeLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalEncumb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Department As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CostCenter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents MaxAgeLimit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TotalEncumb As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Text23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
