Imports GrapeCity.ActiveReports

Public Class ProviderNOAReport_GARNOBEX_Children
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()

        'This call is required by the DD ActiveReports Designer
        InitializeComponent()
    End Sub

    'SectionReport overrides Dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the DD ActiveReports Designer
    'It can be modified using the DD ActiveReports Designer
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProviderNOAReport_GARNOBEX_Children))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text293 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.Text293, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text293})
        Me.Detail.Height = 0.1979166!
        Me.Detail.Name = "Detail"
        '
        'Text293
        '
        Me.Text293.DataField = "ChildName"
        Me.Text293.Height = 0.1666667!
        Me.Text293.Left = 0.04166663!
        Me.Text293.Name = "Text293"
        Me.Text293.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 0"
        Me.Text293.Tag = ""
        Me.Text293.Text = "ChildName"
        Me.Text293.Top = 0.0!
        Me.Text293.Width = 2.625!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ProviderNOAReport_GARNOBEX_Children
        '
        Me.PageSettings.PaperHeight = 11.0!
        Me.MasterReport = False
        Me.PageSettings.PaperWidth = 8.5!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Text293, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Text293 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
