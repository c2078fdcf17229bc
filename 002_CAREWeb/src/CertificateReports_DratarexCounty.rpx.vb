' Lays out a subreport that prints one fixed-height row per record of the
' qrptCertificate_FixedFees query, showing the fee amount, the fee date and two payer checkboxes.
' PaidByParent comes from the query. PaidByAgency is a calculated field that DataInitialize adds
' and FetchData fills for each row. Page header and footer have zero height, so only detail rows
' print.
Imports GrapeCity.ActiveReports.SectionReportModel

''' <summary>
''' Subreport listing each fixed fee with its date and a pair of payer checkboxes.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class CertificateReport_FixedFees
	Inherits GrapeCity.ActiveReports.SectionReport

	''' <summary>
	''' The data source is assigned inside InitializeComponent, so a caller supplying other data
	''' must replace it after construction.
	''' </summary>
	Public Sub New()
		Me.InitializeComponent()
	End Sub

	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CertificateReport_FixedFees))
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtRegistrationMaterials = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.lblPaidByAgency = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.lblPaidByParent = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line225 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtFeeDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line290 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.chkPaidByAgency = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.chkPaidByParent = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRegistrationMaterials, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPaidByAgency, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPaidByParent, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkPaidByAgency, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkPaidByParent, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'PageHeader
		'
		Me.PageHeader.Height = 0!
		Me.PageHeader.Name = "PageHeader"
		'
		'Detail
		'
		Me.Detail.BackColor = System.Drawing.Color.White
		Me.Detail.CanGrow = False
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label197, Me.txtRegistrationMaterials, Me.lblPaidByAgency, Me.lblPaidByParent, Me.Line225, Me.Label288, Me.txtFeeDate, Me.Line290, Me.chkPaidByAgency, Me.chkPaidByParent})
		Me.Detail.Height = 0.1875!
		Me.Detail.KeepTogether = True
		Me.Detail.Name = "Detail"
		'
		'Label197
		'
		Me.Label197.Height = 0.1770833!
		Me.Label197.HyperLink = Nothing
		Me.Label197.Left = 0!
		Me.Label197.Name = "Label197"
		Me.Label197.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
	" 1"
		Me.Label197.Tag = ""
		Me.Label197.Text = "Registration/Materials Fee"
		Me.Label197.Top = 0!
		Me.Label197.Width = 7.4375!
		'
		'txtRegistrationMaterials
		'
		Me.txtRegistrationMaterials.DataField = "FeeAmount"
		Me.txtRegistrationMaterials.Height = 0.15625!
		Me.txtRegistrationMaterials.Left = 1.625!
		Me.txtRegistrationMaterials.Name = "txtRegistrationMaterials"
		Me.txtRegistrationMaterials.OutputFormat = resources.GetString("txtRegistrationMaterials.OutputFormat")
		Me.txtRegistrationMaterials.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
	"-align: left; ddo-char-set: 1"
		Me.txtRegistrationMaterials.Tag = ""
		Me.txtRegistrationMaterials.Text = "FeeAmount"
		Me.txtRegistrationMaterials.Top = 0!
		Me.txtRegistrationMaterials.Width = 1.09375!
		'
		'lblPaidByAgency
		'
		Me.lblPaidByAgency.Height = 0.1770833!
		Me.lblPaidByAgency.HyperLink = Nothing
		Me.lblPaidByAgency.Left = 4.947917!
		Me.lblPaidByAgency.Name = "lblPaidByAgency"
		Me.lblPaidByAgency.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
	" 1"
		Me.lblPaidByAgency.Tag = ""
		Me.lblPaidByAgency.Text = "Paid By Agency"
		Me.lblPaidByAgency.Top = 0!
		Me.lblPaidByAgency.Width = 1.010417!
		'
		'lblPaidByParent
		'
		Me.lblPaidByParent.Height = 0.1770833!
		Me.lblPaidByParent.HyperLink = Nothing
		Me.lblPaidByParent.Left = 6.406001!
		Me.lblPaidByParent.Name = "lblPaidByParent"
		Me.lblPaidByParent.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
	" 1"
		Me.lblPaidByParent.Tag = ""
		Me.lblPaidByParent.Text = "Paid By Parent"
		Me.lblPaidByParent.Top = 0.0002499819!
		Me.lblPaidByParent.Width = 0.96875!
		'
		'Line225
		'
		Me.Line225.Height = 0!
		Me.Line225.Left = 1.625!
		Me.Line225.LineWeight = 0!
		Me.Line225.Name = "Line225"
		Me.Line225.Tag = ""
		Me.Line225.Top = 0.1666667!
		Me.Line225.Width = 1.104167!
		Me.Line225.X1 = 1.625!
		Me.Line225.X2 = 2.729167!
		Me.Line225.Y1 = 0.1666667!
		Me.Line225.Y2 = 0.1666667!
		'
		'Label288
		'
		Me.Label288.Height = 0.1770833!
		Me.Label288.HyperLink = Nothing
		Me.Label288.Left = 2.833333!
		Me.Label288.Name = "Label288"
		Me.Label288.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
	" 1"
		Me.Label288.Tag = ""
		Me.Label288.Text = "Fee Date"
		Me.Label288.Top = 0!
		Me.Label288.Width = 0.625!
		'
		'txtFeeDate
		'
		Me.txtFeeDate.DataField = "FeeDate"
		Me.txtFeeDate.Height = 0.15625!
		Me.txtFeeDate.Left = 3.53125!
		Me.txtFeeDate.Name = "txtFeeDate"
		Me.txtFeeDate.OutputFormat = resources.GetString("txtFeeDate.OutputFormat")
		Me.txtFeeDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
	"align: left; ddo-char-set: 1"
		Me.txtFeeDate.Tag = ""
		Me.txtFeeDate.Text = "FeeDate"
		Me.txtFeeDate.Top = 0!
		Me.txtFeeDate.Width = 1.09375!
		'
		'Line290
		'
		Me.Line290.Height = 0!
		Me.Line290.Left = 3.458333!
		Me.Line290.LineWeight = 0!
		Me.Line290.Name = "Line290"
		Me.Line290.Tag = ""
		Me.Line290.Top = 0.1666667!
		Me.Line290.Width = 1.104167!
		Me.Line290.X1 = 3.458333!
		Me.Line290.X2 = 4.5625!
		Me.Line290.Y1 = 0.1666667!
		Me.Line290.Y2 = 0.1666667!
		'
		'chkPaidByAgency
		'
		Me.chkPaidByAgency.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
		Me.chkPaidByAgency.DataField = "PaidByAgency"
		Me.chkPaidByAgency.Height = 0.167!
		Me.chkPaidByAgency.Left = 4.666999!
		Me.chkPaidByAgency.Name = "chkPaidByAgency"
		Me.chkPaidByAgency.Style = ""
		Me.chkPaidByAgency.Text = ""
		Me.chkPaidByAgency.Top = 0.01025003!
		Me.chkPaidByAgency.Width = 0.2810001!
		'
		'chkPaidByParent
		'
		Me.chkPaidByParent.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
		Me.chkPaidByParent.DataField = "PaidByParent"
		Me.chkPaidByParent.Height = 0.167!
		Me.chkPaidByParent.Left = 6.125!
		Me.chkPaidByParent.Name = "chkPaidByParent"
		Me.chkPaidByParent.Style = ""
		Me.chkPaidByParent.Text = ""
		Me.chkPaidByParent.Top = 0.01025003!
		Me.chkPaidByParent.Width = 0.2810001!
		'
		'PageFooter
		'
		Me.PageFooter.Height = 0!
		Me.PageFooter.Name = "PageFooter"
		'
		'CertificateReport_FixedFees
		'
		Me.MasterReport = False
		OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepor" &
	"ts2000.mdb"
		OleDBDataSource1.SQL = "Select * from [qrptCertificate_FixedFees]"
		Me.DataSource = OleDBDataSource1
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 8.0!
		Me.Script = resources.GetString("$this.Script")
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.PageFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal" &
	"; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
	"lic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtRegistrationMaterials, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblPaidByAgency, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblPaidByParent, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFeeDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkPaidByAgency, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkPaidByParent, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Private WithEvents Label197 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents txtRegistrationMaterials As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents lblPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblPaidByParent As GrapeCity.ActiveReports.SectionReportModel.Label
	''' <summary>
	''' Underlines the amount box, running from 1.625 to 2.729 inches at a height of 0.167, just
	''' under the 0.156-inch-tall text box; Line290 does the same for the date.
	''' </summary>
	Private WithEvents Line225 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label288 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents txtFeeDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line290 As GrapeCity.ActiveReports.SectionReportModel.Line
	''' <summary>
	''' Each label sits right after its box: the agency box at 4.667 plus its width of 0.281 gives
	''' the label's Left of 4.948, and the parent pair at 6.125 and 6.406 repeats this.
	''' </summary>
	Private WithEvents chkPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.CheckBox
	Private WithEvents chkPaidByParent As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    Private Sub CertificateReport_FixedFees_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Registers PaidByAgency as a field so chkPaidByAgency can bind to it; its value is set
        ' per row in FetchData.
        Fields.Add("PaidByAgency")
    End Sub

    ''' <summary>
    ''' Runs per row: the agency box is always the opposite of the parent box, so one of the two is
    ''' ticked.
    ''' </summary>
    Private Sub CertificateReport_FixedFees_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        'dratarex "paidbyagency" hidden field = the Not PaidByParent
        ' A missing PaidByParent counts as paid by parent (as in the other certificate layouts), and its box shows so.
        Fields("PaidByParent").Value = DefaultIfEmpty(Fields("PaidByParent").Value, True)
        ' Reads PaidByParent only after the line above has written it back, so the default flows
        ' into PaidByAgency too.
        Fields("PaidByAgency").Value = Not (Fields("PaidByParent").Value)
    End Sub
End Class
