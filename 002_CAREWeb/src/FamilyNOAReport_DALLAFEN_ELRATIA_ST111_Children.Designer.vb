Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST111_Children
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIA_ST111_Children))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Text293 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line268 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Text293, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text293, Me.Line268})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'Text293
        '
        Me.Text293.DataField = "ChildName"
        Me.Text293.Height = 0.1666667!
        Me.Text293.Left = 0.04166667!
        Me.Text293.Name = "Text293"
        Me.Text293.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text293.Tag = ""
        Me.Text293.Text = "ChildName"
        Me.Text293.Top = 0.0!
        Me.Text293.Width = 2.625!
        '
        'Line268
        '
        Me.Line268.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line268.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line268.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line268.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line268.Height = 0.0!
        Me.Line268.Left = 0.0!
        Me.Line268.LineWeight = 0.0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 0.1666667!
        Me.Line268.Width = 2.625!
        Me.Line268.X1 = 0.0!
        Me.Line268.X2 = 2.625!
        Me.Line268.Y1 = 0.1666667!
        Me.Line268.Y2 = 0.1666667!
        '
        'FamilyNOAReport_DALLAFEN_ELRATIA_ST111_Children
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_ELRATIA_ST111_Children]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Text293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Text293 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line268 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
