<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class CertificateReport_TALREVAN_RMR
    Inherits GrapeCity.ActiveReports.SectionReport

	#Region "ActiveReports Designer generated code"
	'NOTE: The following procedure lines of code are required by the ActiveReports Designer
	'They can be modified using the ActiveReports Designer.
	'Do not modify using the code editor.
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents Text0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents PageHeaderSection As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents PageFooterSection As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

	'NOTE: The following procedure lines of code are required by the ActiveReports Designer
	'They can be modified using the ActiveReports Designer.
	'Do not modify using the code editor.
	Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Public Sub New()
		MyBase.New()
		InitializeComponent()
    End Sub

	'NOTE: The following procedure lines of code are required by the ActiveReports Designer
	'They can be modified using the ActiveReports Designer.
	'Do not modify using the code editor.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CertificateReport_TALREVAN_RMR))
		Dim ChildDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource
		ChildDataSource1 = New GrapeCity.ActiveReports.Data.OleDBDataSource
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
		Me.Text0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.PageHeaderSection = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
		Me.PageFooterSection = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
		Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		CType(Me.Text0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'Detail
		Me.Detail.CanGrow = False
		Me.Detail.ColumnCount = 2
		Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text0})
		Me.Detail.Height = 0.1770833!
		Me.Detail.KeepTogether = True
		Me.Detail.Name = "Detail"
		'Text0
		Me.Text0.DataField = "RMR"
		Me.Text0.Height = 0.1770833!
		Me.Text0.Left = 0!
		Me.Text0.Name = "Text0"
		Me.Text0.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text0.Tag = ""
		Me.Text0.Text = "=[RMR]"
		Me.Text0.Top = 0!
		Me.Text0.Width = 7.01!
		'PageHeaderSection
		Me.PageHeaderSection.Height = 0!
		Me.PageHeaderSection.Name = "PageHeaderSection"
		'PageFooterSection
		Me.PageFooterSection.Height = 0!
		Me.PageFooterSection.Name = "PageFooterSection"
		'GroupHeader1
		Me.GroupHeader1.CanGrow = False
		Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
		Me.GroupHeader1.Height = 0!
		Me.GroupHeader1.Name = "GroupHeader1"
		Me.GroupHeader1.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.After
		'GroupFooter1
		Me.GroupFooter1.Height = 0.02083333!
		Me.GroupFooter1.Name = "GroupFooter1"
		'CertificateReport_TALREVAN_RMR
		Me.MasterReport = False
		ChildDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\fileserver.example\Users\jdoe\TimeSht" &
	"Batch.mdb"
		ChildDataSource1.SQL = "Select * From [qrptCertificate_ELRATIA]"
		Me.DataSource = ChildDataSource1
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 7.083333!
		Me.Script = "/*Option Compare Database*/"
		Me.Sections.Add(Me.PageHeaderSection)
		Me.Sections.Add(Me.GroupHeader1)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.GroupFooter1)
		Me.Sections.Add(Me.PageFooterSection)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
	"-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: " &
	"1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
		CType(Me.Text0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	#End Region

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
    End Sub

End Class


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class CertificateReport_TALREVAN_RMR_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

	#Region "ActiveReports Designer generated code"
	'NOTE: The following procedure lines of code are required by the ActiveReports Designer
	'They can be modified using the ActiveReports Designer.
	'Do not modify using the code editor.
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents Text0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents PageHeaderSection As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents PageFooterSection As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

	'NOTE: The following procedure lines of code are required by the ActiveReports Designer
	'They can be modified using the ActiveReports Designer.
	'Do not modify using the code editor.
	Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	'NOTE: The following procedure lines of code are required by the ActiveReports Designer
	'They can be modified using the ActiveReports Designer.
	'Do not modify using the code editor.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CertificateReport_TALREVAN_RMR_Spanish))
		Dim ChildDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource
		ChildDataSource1 = New GrapeCity.ActiveReports.Data.OleDBDataSource
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
		Me.Text0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.PageHeaderSection = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
		Me.PageFooterSection = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
		Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		CType(Me.Text0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'Detail
		Me.Detail.CanGrow = False
		Me.Detail.ColumnCount = 2
		Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text0})
		Me.Detail.Height = 0.1770833!
		Me.Detail.KeepTogether = True
		Me.Detail.Name = "Detail"
		'Text0
		Me.Text0.DataField = "RMRSpanish"
		Me.Text0.Height = 0.1770833!
		Me.Text0.Left = 0!
		Me.Text0.Name = "Text0"
		Me.Text0.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
	"align: left"
		Me.Text0.Tag = ""
		Me.Text0.Text = "=[RMRSpanish]"
		Me.Text0.Top = 0!
		Me.Text0.Width = 6.396!
		'PageHeaderSection
		Me.PageHeaderSection.Height = 0!
		Me.PageHeaderSection.Name = "PageHeaderSection"
		'PageFooterSection
		Me.PageFooterSection.Height = 0!
		Me.PageFooterSection.Name = "PageFooterSection"
		'GroupHeader1
		Me.GroupHeader1.CanGrow = False
		Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
		Me.GroupHeader1.Height = 0!
		Me.GroupHeader1.Name = "GroupHeader1"
		Me.GroupHeader1.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.After
		'GroupFooter1
		Me.GroupFooter1.Height = 0!
		Me.GroupFooter1.Name = "GroupFooter1"
		'CertificateReport_TALREVAN_RMR_Spanish
		Me.MasterReport = False
		ChildDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\fileserver.example\Users\jdoe\TimeSht" &
	"Batch.mdb"
		ChildDataSource1.SQL = "Select * From [qrptCertificate_ELRATIA]"
		Me.DataSource = ChildDataSource1
		Me.PageSettings.PaperHeight = 11!
		Me.PageSettings.PaperWidth = 8.5!
		Me.Script = "/*Option Compare Database*/"
		Me.Sections.Add(Me.PageHeaderSection)
		Me.Sections.Add(Me.GroupHeader1)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.GroupFooter1)
		Me.Sections.Add(Me.PageFooterSection)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
	"-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: " &
	"1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
		CType(Me.Text0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	#End Region
End Class
