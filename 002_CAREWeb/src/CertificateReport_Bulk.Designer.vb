<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CertificateReport_Bulk
    Inherits GrapeCity.ActiveReports.SectionReport
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <Global.System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CertificateReport_Bulk))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.subNOA = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.txtCertificateID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkSpanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.CertificateIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.CertificateIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtCertificateID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subNOA, Me.txtCertificateID, Me.chkSpanish})
        Me.Detail.Height = 1.281334!
        Me.Detail.Name = "Detail"
        '
        'subNOA
        '
        Me.subNOA.CloseBorder = False
        Me.subNOA.Height = 1.0!
        Me.subNOA.Left = 0.0!
        Me.subNOA.Name = "subNOA"
        Me.subNOA.Report = Nothing
        Me.subNOA.ReportName = "subNOA"
        Me.subNOA.Top = 0.0!
        Me.subNOA.Width = 9.109!
        '
        'txtCertificateID
        '
        Me.txtCertificateID.DataField = "CertificateID"
        Me.txtCertificateID.Height = 0.1979167!
        Me.txtCertificateID.Left = 0.0!
        Me.txtCertificateID.Name = "txtCertificateID"
        Me.txtCertificateID.Style = "background-color: inactivecaptiontext"
        Me.txtCertificateID.Text = "CertificateID"
        Me.txtCertificateID.Top = 0.26!
        Me.txtCertificateID.Visible = False
        Me.txtCertificateID.Width = 1.0!
        '
        'chkSpanish
        '
        Me.chkSpanish.DataField = "Spanish"
        Me.chkSpanish.Height = 0.1979167!
        Me.chkSpanish.Left = 0.0!
        Me.chkSpanish.Name = "chkSpanish"
        Me.chkSpanish.Style = "background-color: inactivecaptiontext"
        Me.chkSpanish.Text = "Spanish"
        Me.chkSpanish.Top = 0.521!
        Me.chkSpanish.Visible = False
        Me.chkSpanish.Width = 1.0!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'CertificateIDHeader
        '
        Me.CertificateIDHeader.DataField = "CertificateID"
        Me.CertificateIDHeader.Height = 0.0!
        Me.CertificateIDHeader.Name = "CertificateIDHeader"
        '
        'CertificateIDFooter
        '
        Me.CertificateIDFooter.Height = 0.0!
        Me.CertificateIDFooter.Name = "CertificateIDFooter"
        Me.CertificateIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'CertificateReport_Bulk
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 9.195916!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CertificateIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.CertificateIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtCertificateID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents subNOA As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents CertificateIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CertificateIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtCertificateID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkSpanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
End Class
