<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Class FamilyNOAReport_ZENROVEX_DradaBex_Eligibility
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        'This call is required by the ActiveReport Designer 6.0
        InitializeComponent()
    End Sub

    'ActiveReport overrides dispose to clean up the component list
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReport Designer 6.0
    'It can be modified using the ActiveReport Designer 6.0.
    'Do not modify it using the code editor.

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyNOAReport_ZENROVEX_DradaBex_Eligibility))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Box173 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.txtEligibility = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.txtEligibility, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box173, Me.txtEligibility, Me.Label183})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Box173
        '
        Me.Box173.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box173.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box173.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box173.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box173.Height = 0.2083333!
        Me.Box173.Left = 0!
        Me.Box173.Name = "Box173"
        Me.Box173.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box173.Tag = ""
        Me.Box173.Top = 0!
        Me.Box173.Width = 7.917!
        '
        'txtEligibility
        '
        Me.txtEligibility.DataField = "Eligibility"
        Me.txtEligibility.Height = 0.1666667!
        Me.txtEligibility.Left = 0.8749999!
        Me.txtEligibility.Name = "txtEligibility"
        Me.txtEligibility.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtEligibility.Tag = ""
        Me.txtEligibility.Text = "Eligibility"
        Me.txtEligibility.Top = 0.031!
        Me.txtEligibility.Width = 3.041667!
        '
        'Label183
        '
        Me.Label183.Height = 0.1666667!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 0!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Eligibility:"
        Me.Label183.Top = 0.02058333!
        Me.Label183.Width = 0.8333333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.DataField = "FamilyEligibilityID"
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'FamilyNOAReport_ZENROVEX_DradaBex_Eligibility
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" &
    "2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_MIRATIX_Eligibility]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.937501!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explici*/"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading" &
            "2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtEligibility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents txtEligibility As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Box173 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label183 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
