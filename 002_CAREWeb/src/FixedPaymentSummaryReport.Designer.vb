<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class FixedPaymentSummaryReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'SectionReport overrides Dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'ActiveReport report designer
    'NOTE: The following procedure is required by the ActiveReport Designer
    'It can be modified using the ActiveReport Designer.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FixedPaymentSummaryReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.City = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInvoiceTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line155 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.City, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Line2})
        Me.PageHeader.Height = 0.4201389!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.375!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 20pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Fixed Payments Summary Report"
        Me.Label1.Top = 0!
        Me.Label1.Width = 5.0!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.375!
        Me.Line1.Width = 8.177!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 8.177!
        Me.Line1.Y1 = 0.375!
        Me.Line1.Y2 = 0.375!
        '
        'Line2
        '
        Me.Line2.Height = 0.0003333092!
        Me.Line2.Left = 0!
        Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.4166667!
        Me.Line2.Width = 8.177!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 8.177!
        Me.Line2.Y1 = 0.4166667!
        Me.Line2.Y2 = 0.417!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.City, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6})
        Me.Detail.Height = 0.1875!
        Me.Detail.Name = "Detail"
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ChildName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 0.5!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 0"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ChildName"
        Me.txtProviderName.Top = 0!
        Me.txtProviderName.Width = 1.417!
        '
        'City
        '
        Me.City.DataField = "ChildID"
        Me.City.Height = 0.1666667!
        Me.City.Left = 0!
        Me.City.Name = "City"
        Me.City.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 0"
        Me.City.Tag = ""
        Me.City.Text = "ChildID"
        Me.City.Top = 0!
        Me.City.Width = 0.5!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderID"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 1.917!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 0"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ProviderID"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 0.8000003!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ProviderName"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 2.717!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 0"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ProviderName"
        Me.TextBox2.Top = 0.01!
        Me.TextBox2.Width = 1.26!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ProviderAPID"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 4.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 0"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "ProviderAPID"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 0.99!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "ProgramName"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 5.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 0"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "ProgramName"
        Me.TextBox4.Top = 0!
        Me.TextBox4.Width = 1.0!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "Amount"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 6.735!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 0"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Amount"
        Me.TextBox5.Top = 0.01!
        Me.TextBox5.Width = 1.4!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "Recurrence"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 6.0!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 0"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Recurrence"
        Me.TextBox6.Top = 0!
        Me.TextBox6.Width = 0.7349997!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.Label214, Me.Label215, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Line3})
        Me.GroupHeader1.Height = 0.1770833!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Recurrence"
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 0.7349995!
        '
        'Label214
        '
        Me.Label214.Height = 0.1659722!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 0.5!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label214.Tag = ""
        Me.Label214.Text = "Child Name"
        Me.Label214.Top = 0!
        Me.Label214.Width = 1.417!
        '
        'Label215
        '
        Me.Label215.Height = 0.1666667!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 0!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label215.Tag = ""
        Me.Label215.Text = "Child ID"
        Me.Label215.Top = 0!
        Me.Label215.Width = 0.5!
        '
        'Label2
        '
        Me.Label2.Height = 0.1659722!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.717!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Provider Name"
        Me.Label2.Top = 0.011!
        Me.Label2.Width = 1.26!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.917!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Provider ID"
        Me.Label3.Top = 0.01!
        Me.Label3.Width = 0.8!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Provider APID"
        Me.Label4.Top = 0!
        Me.Label4.Width = 0.99!
        '
        'Label5
        '
        Me.Label5.Height = 0.167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.735!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: right; ddo-char-set:" &
    " 0"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Amount"
        Me.Label5.Top = 0!
        Me.Label5.Width = 1.4!
        '
        'Label6
        '
        Me.Label6.Height = 0.176!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Program"
        Me.Label6.Top = 0.001!
        Me.Label6.Width = 1.0!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.167!
        Me.Line3.Width = 8.177!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 8.177!
        Me.Line3.Y1 = 0.167!
        Me.Line3.Y2 = 0.167!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label149, Me.txtInvoiceTotal, Me.Line155})
        Me.GroupFooter1.Height = 0.3229166!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label149
        '
        Me.Label149.Height = 0.2083333!
        Me.Label149.Left = 5.135!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label149.Tag = ""
        Me.Label149.Text = "Total:"
        Me.Label149.Top = 0.094!
        Me.Label149.Width = 1.500001!
        '
        'txtInvoiceTotal
        '
        Me.txtInvoiceTotal.DataField = "Amount"
        Me.txtInvoiceTotal.Height = 0.2083333!
        Me.txtInvoiceTotal.Left = 6.635001!
        Me.txtInvoiceTotal.Name = "txtInvoiceTotal"
        Me.txtInvoiceTotal.OutputFormat = resources.GetString("txtInvoiceTotal.OutputFormat")
        Me.txtInvoiceTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: rig" &
    "ht"
        Me.txtInvoiceTotal.SummaryGroup = "GroupHeader1"
        Me.txtInvoiceTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtInvoiceTotal.Tag = "Source=CaseNo"
        Me.txtInvoiceTotal.Text = "=Sum([Total])"
        Me.txtInvoiceTotal.Top = 0.094!
        Me.txtInvoiceTotal.Width = 1.400001!
        '
        'Line155
        '
        Me.Line155.Height = 0!
        Me.Line155.Left = 5.135!
        Me.Line155.LineWeight = 1.0!
        Me.Line155.Name = "Line155"
        Me.Line155.Tag = ""
        Me.Line155.Top = 0.094!
        Me.Line155.Width = 3.042!
        Me.Line155.X1 = 5.135!
        Me.Line155.X2 = 8.177!
        Me.Line155.Y1 = 0.094!
        Me.Line155.Y2 = 0.094!
        '
        'FixedPaymentSummaryReport
        '
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.MasterReport = False
        Me.PageSettings.Margins.Left = 0.15!
        Me.PageSettings.Margins.Right = 0.15!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.130835!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.City, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceTotal, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label214 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label215 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents City As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtInvoiceTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line155 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label149 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
