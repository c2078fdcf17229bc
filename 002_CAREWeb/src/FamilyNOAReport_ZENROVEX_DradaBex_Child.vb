''' <summary>
''' Prints one fixed 0.33-inch row per need record: the eligibility effective date, a "Need:" label
''' and the child's need status. The detail section cannot grow, so longer text is clipped.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class FamilyNOAReport_ZENROVEX_DradaBex_Child
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Calls InitializeComponent, which lays out the controls and sets an OleDB query on
    ''' qrptFamilyNOA_MIRATIX_NeedChild as the report's data source, so each result row fills one
    ''' detail row.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Only forwards to the base class, so this report releases nothing of its own.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyNOAReport_ZENROVEX_DradaBex_Child))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtNeedStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box254 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box253 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box42 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtEligibilityEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.txtNeedStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEligibilityEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box254, Me.txtNeedStatus, Me.Label39, Me.Line18, Me.Box253, Me.Box42, Me.Label183, Me.txtEligibilityEffectiveDate})
        Me.Detail1.Height = 0.3333333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtNeedStatus
        '
        Me.txtNeedStatus.DataField = "ChildNeedStatus"
        Me.txtNeedStatus.Height = 0.1458333!
        Me.txtNeedStatus.Left = 2.208164!
        Me.txtNeedStatus.Name = "txtNeedStatus"
        Me.txtNeedStatus.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtNeedStatus.Tag = ""
        Me.txtNeedStatus.Text = "ChildNeedStatus"
        Me.txtNeedStatus.Top = 0.1666667!
        Me.txtNeedStatus.Width = 1.916667!
        '
        'Label39
        '
        Me.Label39.Height = 0.1666667!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 2.104!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Child "
        Me.Label39.Top = 0.0!
        Me.Label39.Width = 0.5625!
        '
        'Line18
        '
        Me.Line18.Height = 0.3333333!
        Me.Line18.Left = 2.083166!
        Me.Line18.LineWeight = 0.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0.0!
        Me.Line18.Width = 0.0!
        Me.Line18.X1 = 2.083166!
        Me.Line18.X2 = 2.083166!
        Me.Line18.Y1 = 0.0!
        Me.Line18.Y2 = 0.3333333!
        '
        'Box254
        '
        Me.Box254.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box254.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box254.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box254.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box254.Height = 0.3333333!
        Me.Box254.Left = 0.0!
        Me.Box254.Name = "Box254"
        Me.Box254.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box254.Tag = ""
        Me.Box254.Top = 0.0!
        Me.Box254.Width = 7.916667!
        '
        'Box253
        '
        Me.Box253.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box253.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box253.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box253.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box253.Height = 0.3333333!
        Me.Box253.Left = 0.0!
        Me.Box253.Name = "Box253"
        Me.Box253.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box253.Tag = ""
        Me.Box253.Top = 0.0!
        Me.Box253.Width = 0.7083333!
        '
        'Box42
        '
        Me.Box42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box42.Height = 0.3333333!
        Me.Box42.Left = 0.7083333!
        Me.Box42.Name = "Box42"
        Me.Box42.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box42.Tag = ""
        Me.Box42.Top = 0.0!
        Me.Box42.Width = 1.375!
        '
        'Label183
        '
        Me.Label183.Height = 0.1666667!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 0.75!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Need:"
        Me.Label183.Top = 0.08333334!
        Me.Label183.Width = 0.8333333!
        '
        'txtEligibilityEffectiveDate
        '
        Me.txtEligibilityEffectiveDate.DataField = "EligibilityEffectiveDate"
        Me.txtEligibilityEffectiveDate.Height = 0.1666667!
        Me.txtEligibilityEffectiveDate.Left = 0.08000001!
        Me.txtEligibilityEffectiveDate.Name = "txtEligibilityEffectiveDate"
        Me.txtEligibilityEffectiveDate.OutputFormat = resources.GetString("txtEligibilityEffectiveDate.OutputFormat")
        Me.txtEligibilityEffectiveDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtEligibilityEffectiveDate.Tag = ""
        Me.txtEligibilityEffectiveDate.Top = 0.083!
        Me.txtEligibilityEffectiveDate.Width = 0.542!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'FamilyNOAReport_ZENROVEX_DradaBex_Child
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportDesigner\Documents\CARERepo" &
    "rt2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_MIRATIX_NeedChild]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.979167!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtNeedStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEligibilityEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The page header and footer are zero height, so they take up no space on the page.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' KeepTogether stops a row from splitting across a page break.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtNeedStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Box254 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box253 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box42 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label183 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Its date format is read from the class resources, not set in code.
    ''' </summary>
    Private WithEvents txtEligibilityEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
