<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NineDataElementsReport_TALREVAN_Provider
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(NineDataElementsReport_TALREVAN_Provider))
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtProviderPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtProviderCellPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line120 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line122 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line123 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.txtCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line213 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtState = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line216 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label217 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line219 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProviderCellPhone, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCity, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtState, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label217, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail1
		'
		Me.Detail1.BackColor = System.Drawing.Color.White
		Me.Detail1.ColumnSpacing = 0!
		Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.txtProviderPhone, Me.txtProviderCellPhone, Me.Line120, Me.Line122, Me.Line123, Me.Label124, Me.Label125, Me.Label126, Me.txtAddress, Me.Label45, Me.Line48, Me.txtCity, Me.Line213, Me.Label214, Me.txtState, Me.Line216, Me.Label217, Me.txtZipCode, Me.Line219, Me.Label220})
		Me.Detail1.Height = 0.5!
		Me.Detail1.KeepTogether = True
		Me.Detail1.Name = "Detail1"
		'
		'txtProviderName
		'
		Me.txtProviderName.DataField = "ProviderName"
		Me.txtProviderName.Height = 0.1666667!
		Me.txtProviderName.Left = 0.5833333!
		Me.txtProviderName.Name = "txtProviderName"
		Me.txtProviderName.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
		Me.txtProviderName.Tag = ""
		Me.txtProviderName.Text = "ProviderName"
		Me.txtProviderName.Top = 0!
		Me.txtProviderName.Width = 3.677083!
		'
		'txtProviderPhone
		'
		Me.txtProviderPhone.DataField = "ProviderPhone"
		Me.txtProviderPhone.Height = 0.1666667!
		Me.txtProviderPhone.Left = 4.958333!
		Me.txtProviderPhone.Name = "txtProviderPhone"
		Me.txtProviderPhone.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
		Me.txtProviderPhone.Tag = ""
		Me.txtProviderPhone.Text = "ProviderPhone"
		Me.txtProviderPhone.Top = 0!
		Me.txtProviderPhone.Width = 0.7805555!
		'
		'txtProviderCellPhone
		'
		Me.txtProviderCellPhone.DataField = "ProviderCellPhone"
		Me.txtProviderCellPhone.Height = 0.1666667!
		Me.txtProviderCellPhone.Left = 6.166667!
		Me.txtProviderCellPhone.Name = "txtProviderCellPhone"
		Me.txtProviderCellPhone.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
		Me.txtProviderCellPhone.Tag = ""
		Me.txtProviderCellPhone.Text = "ProviderCellPhone"
		Me.txtProviderCellPhone.Top = 0!
		Me.txtProviderCellPhone.Width = 0.7805555!
		'
		'Line120
		'
		Me.Line120.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line120.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line120.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line120.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line120.Height = 0!
		Me.Line120.Left = 0.5319445!
		Me.Line120.LineWeight = 0!
		Me.Line120.Name = "Line120"
		Me.Line120.Tag = ""
		Me.Line120.Top = 0.1673611!
		Me.Line120.Width = 3.760416!
		Me.Line120.X1 = 0.5319445!
		Me.Line120.X2 = 4.292361!
		Me.Line120.Y1 = 0.1673611!
		Me.Line120.Y2 = 0.1673611!
		'
		'Line122
		'
		Me.Line122.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line122.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line122.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line122.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line122.Height = 0!
		Me.Line122.Left = 4.958333!
		Me.Line122.LineWeight = 0!
		Me.Line122.Name = "Line122"
		Me.Line122.Tag = ""
		Me.Line122.Top = 0.1666667!
		Me.Line122.Width = 0.7805562!
		Me.Line122.X1 = 4.958333!
		Me.Line122.X2 = 5.738889!
		Me.Line122.Y1 = 0.1666667!
		Me.Line122.Y2 = 0.1666667!
		'
		'Line123
		'
		Me.Line123.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line123.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line123.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line123.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line123.Height = 0!
		Me.Line123.Left = 6.208333!
		Me.Line123.LineWeight = 0!
		Me.Line123.Name = "Line123"
		Me.Line123.Tag = ""
		Me.Line123.Top = 0.1666667!
		Me.Line123.Width = 0.7805562!
		Me.Line123.X1 = 6.208333!
		Me.Line123.X2 = 6.988889!
		Me.Line123.Y1 = 0.1666667!
		Me.Line123.Y2 = 0.1666667!
		'
		'Label124
		'
		Me.Label124.Height = 0.1666667!
		Me.Label124.HyperLink = Nothing
		Me.Label124.Left = 0.0006944445!
		Me.Label124.Name = "Label124"
		Me.Label124.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
		Me.Label124.Tag = ""
		Me.Label124.Text = "Name:"
		Me.Label124.Top = 0.0006944445!
		Me.Label124.Width = 0.4895833!
		'
		'Label125
		'
		Me.Label125.Height = 0.1666667!
		Me.Label125.HyperLink = Nothing
		Me.Label125.Left = 4.333333!
		Me.Label125.Name = "Label125"
		Me.Label125.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
		Me.Label125.Tag = ""
		Me.Label125.Text = "Phone (hm):"
		Me.Label125.Top = 0!
		Me.Label125.Width = 0.625!
		'
		'Label126
		'
		Me.Label126.Height = 0.1666667!
		Me.Label126.HyperLink = Nothing
		Me.Label126.Left = 5.885417!
		Me.Label126.Name = "Label126"
		Me.Label126.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
		Me.Label126.Tag = ""
		Me.Label126.Text = "(cell):"
		Me.Label126.Top = 0.0006944445!
		Me.Label126.Width = 0.3229167!
		'
		'txtAddress
		'
		Me.txtAddress.DataField = "ProviderAddress"
		Me.txtAddress.Height = 0.1666667!
		Me.txtAddress.Left = 0.5833333!
		Me.txtAddress.Name = "txtAddress"
		Me.txtAddress.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
		Me.txtAddress.Tag = ""
		Me.txtAddress.Text = "ProviderAddress"
		Me.txtAddress.Top = 0.2083333!
		Me.txtAddress.Width = 2.509722!
		'
		'Label45
		'
		Me.Label45.Height = 0.1666667!
		Me.Label45.HyperLink = Nothing
		Me.Label45.Left = 0!
		Me.Label45.Name = "Label45"
		Me.Label45.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
		Me.Label45.Tag = ""
		Me.Label45.Text = "Address:"
		Me.Label45.Top = 0.2083333!
		Me.Label45.Width = 0.4895833!
		'
		'Line48
		'
		Me.Line48.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line48.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line48.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line48.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line48.Height = 0!
		Me.Line48.Left = 0.5319445!
		Me.Line48.LineWeight = 0!
		Me.Line48.Name = "Line48"
		Me.Line48.Tag = ""
		Me.Line48.Top = 0.375!
		Me.Line48.Width = 2.582639!
		Me.Line48.X1 = 0.5319445!
		Me.Line48.X2 = 3.114583!
		Me.Line48.Y1 = 0.375!
		Me.Line48.Y2 = 0.375!
		'
		'txtCity
		'
		Me.txtCity.DataField = "ProviderCity"
		Me.txtCity.Height = 0.1666667!
		Me.txtCity.Left = 3.541667!
		Me.txtCity.Name = "txtCity"
		Me.txtCity.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
		Me.txtCity.Tag = ""
		Me.txtCity.Text = "ProviderCity"
		Me.txtCity.Top = 0.2083333!
		Me.txtCity.Width = 1.926389!
		'
		'Line213
		'
		Me.Line213.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line213.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line213.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line213.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line213.Height = 0!
		Me.Line213.Left = 3.490278!
		Me.Line213.LineWeight = 0!
		Me.Line213.Name = "Line213"
		Me.Line213.Tag = ""
		Me.Line213.Top = 0.375!
		Me.Line213.Width = 1.999305!
		Me.Line213.X1 = 3.490278!
		Me.Line213.X2 = 5.489583!
		Me.Line213.Y1 = 0.375!
		Me.Line213.Y2 = 0.375!
		'
		'Label214
		'
		Me.Label214.Height = 0.1666667!
		Me.Label214.HyperLink = Nothing
		Me.Label214.Left = 3.156945!
		Me.Label214.Name = "Label214"
		Me.Label214.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
		Me.Label214.Tag = ""
		Me.Label214.Text = "City:"
		Me.Label214.Top = 0.2083333!
		Me.Label214.Width = 0.2916667!
		'
		'txtState
		'
		Me.txtState.DataField = "ProviderState"
		Me.txtState.Height = 0.1666667!
		Me.txtState.Left = 5.865278!
		Me.txtState.Name = "txtState"
		Me.txtState.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
		Me.txtState.Tag = ""
		Me.txtState.Text = "ProviderState"
		Me.txtState.Top = 0.2083333!
		Me.txtState.Width = 0.2076389!
		'
		'Line216
		'
		Me.Line216.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line216.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line216.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line216.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line216.Height = 0!
		Me.Line216.Left = 5.865278!
		Me.Line216.LineWeight = 0!
		Me.Line216.Name = "Line216"
		Me.Line216.Tag = ""
		Me.Line216.Top = 0.375!
		Me.Line216.Width = 0.2076392!
		Me.Line216.X1 = 5.865278!
		Me.Line216.X2 = 6.072917!
		Me.Line216.Y1 = 0.375!
		Me.Line216.Y2 = 0.375!
		'
		'Label217
		'
		Me.Label217.Height = 0.1666667!
		Me.Label217.HyperLink = Nothing
		Me.Label217.Left = 5.531944!
		Me.Label217.Name = "Label217"
		Me.Label217.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
		Me.Label217.Tag = ""
		Me.Label217.Text = "State:"
		Me.Label217.Top = 0.2083333!
		Me.Label217.Width = 0.2916667!
		'
		'txtZipCode
		'
		Me.txtZipCode.DataField = "ProviderZipCode"
		Me.txtZipCode.Height = 0.1666667!
		Me.txtZipCode.Left = 6.416667!
		Me.txtZipCode.Name = "txtZipCode"
		Me.txtZipCode.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
		Me.txtZipCode.Tag = ""
		Me.txtZipCode.Text = "ProviderZipCode"
		Me.txtZipCode.Top = 0.2083333!
		Me.txtZipCode.Width = 0.6243055!
		'
		'Line219
		'
		Me.Line219.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line219.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line219.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line219.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Line219.Height = 0!
		Me.Line219.Left = 6.375!
		Me.Line219.LineWeight = 0!
		Me.Line219.Name = "Line219"
		Me.Line219.Tag = ""
		Me.Line219.Top = 0.375!
		Me.Line219.Width = 0.6243062!
		Me.Line219.X1 = 6.375!
		Me.Line219.X2 = 6.999306!
		Me.Line219.Y1 = 0.375!
		Me.Line219.Y2 = 0.375!
		'
		'Label220
		'
		Me.Label220.Height = 0.1666667!
		Me.Label220.HyperLink = Nothing
		Me.Label220.Left = 6.115278!
		Me.Label220.Name = "Label220"
		Me.Label220.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
		Me.Label220.Tag = ""
		Me.Label220.Text = "Zip:"
		Me.Label220.Top = 0.2083333!
		Me.Label220.Width = 0.21875!
		'
		'NineDataElementsReport_TALREVAN_Provider
		'
		Me.MasterReport = False
		OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18p1).mdb"
		OleDBDataSource1.SQL = "Select * from [qrptNineDataElements_Provider]"
		Me.DataSource = OleDBDataSource1
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 7.0736!
		Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explici*/"
		Me.Sections.Add(Me.Detail1)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; " &
            "font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProviderCellPhone, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCity, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label214, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtState, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label217, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtProviderPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtProviderCellPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Line120 As GrapeCity.ActiveReports.SectionReportModel.Line
	Friend WithEvents Line122 As GrapeCity.ActiveReports.SectionReportModel.Line
	Friend WithEvents Line123 As GrapeCity.ActiveReports.SectionReportModel.Line
	Friend WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents Label126 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents txtAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents Line48 As GrapeCity.ActiveReports.SectionReportModel.Line
	Friend WithEvents txtCity As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Line213 As GrapeCity.ActiveReports.SectionReportModel.Line
	Friend WithEvents Label214 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents txtState As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Line216 As GrapeCity.ActiveReports.SectionReportModel.Line
	Friend WithEvents Label217 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents txtZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Line219 As GrapeCity.ActiveReports.SectionReportModel.Line
	Friend WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
