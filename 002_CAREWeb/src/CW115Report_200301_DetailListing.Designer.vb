<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CW115Report_200301_DetailListing
        Inherits GrapeCity.ActiveReports.SectionReport
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub 
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
#Region "ActiveReports Designer generated code"

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CW115Report_200301_DetailListing))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtFirstName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBoxDetail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMemberID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblMemberName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVoucherID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label486 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line487 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line488 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblFamilyName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMemberID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtLineDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilyID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblChildName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBoxDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemberID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMemberName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVoucherID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMemberID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLineDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFirstName, Me.txtVoucherID, Me.txtTotal, Me.txtBoxDetail, Me.txtFamilyName, Me.txtMemberID, Me.txtFamilyID})
        Me.Detail.Height = 0.25!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtFirstName
        '
        Me.txtFirstName.DataField = "MemberName"
        Me.txtFirstName.Height = 0.1666667!
        Me.txtFirstName.Left = 0.9583333!
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtFirstName.Tag = ""
        Me.txtFirstName.Text = "MemberName"
        Me.txtFirstName.Top = 0.04166667!
        Me.txtFirstName.Width = 1.708333!
        '
        'txtVoucherID
        '
        Me.txtVoucherID.DataField = "VoucherID"
        Me.txtVoucherID.Height = 0.1666667!
        Me.txtVoucherID.Left = 5.625!
        Me.txtVoucherID.Name = "txtVoucherID"
        Me.txtVoucherID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtVoucherID.Tag = ""
        Me.txtVoucherID.Text = "VoucherID"
        Me.txtVoucherID.Top = 0.04166667!
        Me.txtVoucherID.Width = 0.6666667!
        '
        'txtTotal
        '
        Me.txtTotal.DataField = "Total"
        Me.txtTotal.Height = 0.1666667!
        Me.txtTotal.Left = 6.958333!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "Total"
        Me.txtTotal.Top = 0.04166667!
        Me.txtTotal.Width = 0.6666667!
        '
        'txtBoxDetail
        '
        Me.txtBoxDetail.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtBoxDetail.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBoxDetail.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtBoxDetail.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBoxDetail.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtBoxDetail.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBoxDetail.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtBoxDetail.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBoxDetail.DataField = "Box"
        Me.txtBoxDetail.Height = 0.1666667!
        Me.txtBoxDetail.Left = 6.541667!
        Me.txtBoxDetail.Name = "txtBoxDetail"
        Me.txtBoxDetail.Style = "background-color: White; color: Lime; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtBoxDetail.Tag = ""
        Me.txtBoxDetail.Text = "Box"
        Me.txtBoxDetail.Top = 0.08333334!
        Me.txtBoxDetail.Visible = False
        Me.txtBoxDetail.Width = 0.25!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 4.0!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.04166667!
        Me.txtFamilyName.Width = 1.5!
        '
        'txtMemberID
        '
        Me.txtMemberID.DataField = "ID"
        Me.txtMemberID.Height = 0.1666667!
        Me.txtMemberID.Left = 0.08333334!
        Me.txtMemberID.Name = "txtMemberID"
        Me.txtMemberID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtMemberID.Tag = ""
        Me.txtMemberID.Text = "ID"
        Me.txtMemberID.Top = 0.04166667!
        Me.txtMemberID.Width = 0.5416667!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 2.75!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.04166667!
        Me.txtFamilyID.Width = 0.5416667!
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label481, Me.Label3, Me.Label4})
        Me.ReportHeader.Height = 0.4583333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label481
        '
        Me.Label481.Height = 0.2916667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 0.0!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "CW115 01/2003 Detail Listing"
        Me.Label481.Top = 0.08333334!
        Me.Label481.Width = 3.0!
        '
        'ReportFooter
        '
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBox, Me.lblMemberName, Me.lblVoucherID, Me.lblTotal, Me.Label486, Me.Line487, Me.Line488, Me.lblFamilyName, Me.lblMemberID, Me.txtLineDescription, Me.lblFamilyID, Me.lblChildName})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 0.625!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'txtBox
        '
        Me.txtBox.DataField = "Box"
        Me.txtBox.Height = 0.1666667!
        Me.txtBox.Left = 0.5416667!
        Me.txtBox.Name = "txtBox"
        Me.txtBox.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtBox.Tag = ""
        Me.txtBox.Text = "Box"
        Me.txtBox.Top = 0.125!
        Me.txtBox.Width = 0.4583333!
        '
        'lblMemberName
        '
        Me.lblMemberName.Height = 0.2291667!
        Me.lblMemberName.HyperLink = Nothing
        Me.lblMemberName.Left = 0.9583333!
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblMemberName.Tag = ""
        Me.lblMemberName.Text = "Name"
        Me.lblMemberName.Top = 0.375!
        Me.lblMemberName.Width = 1.666667!
        '
        'lblVoucherID
        '
        Me.lblVoucherID.Height = 0.2291667!
        Me.lblVoucherID.HyperLink = Nothing
        Me.lblVoucherID.Left = 5.614583!
        Me.lblVoucherID.Name = "lblVoucherID"
        Me.lblVoucherID.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblVoucherID.Tag = ""
        Me.lblVoucherID.Text = "Voucher ID"
        Me.lblVoucherID.Top = 0.375!
        Me.lblVoucherID.Width = 0.9375!
        '
        'lblTotal
        '
        Me.lblTotal.Height = 0.2291667!
        Me.lblTotal.HyperLink = Nothing
        Me.lblTotal.Left = 6.947917!
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblTotal.Tag = ""
        Me.lblTotal.Text = "Total"
        Me.lblTotal.Top = 0.375!
        Me.lblTotal.Width = 0.4479167!
        '
        'Label486
        '
        Me.Label486.Height = 0.2291667!
        Me.Label486.HyperLink = Nothing
        Me.Label486.Left = 0.0!
        Me.Label486.Name = "Label486"
        Me.Label486.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Label486.Tag = ""
        Me.Label486.Text = "Box #"
        Me.Label486.Top = 0.08333334!
        Me.Label486.Width = 0.5104167!
        '
        'Line487
        '
        Me.Line487.Height = 0.0!
        Me.Line487.Left = 0.0!
        Me.Line487.LineWeight = 2.0!
        Me.Line487.Name = "Line487"
        Me.Line487.Tag = ""
        Me.Line487.Top = 0.3333333!
        Me.Line487.Width = 7.875!
        Me.Line487.X1 = 0.0!
        Me.Line487.X2 = 7.875!
        Me.Line487.Y1 = 0.3333333!
        Me.Line487.Y2 = 0.3333333!
        '
        'Line488
        '
        Me.Line488.Height = 0.0!
        Me.Line488.Left = 0.0!
        Me.Line488.LineWeight = 2.0!
        Me.Line488.Name = "Line488"
        Me.Line488.Tag = ""
        Me.Line488.Top = 0.04166667!
        Me.Line488.Width = 7.916667!
        Me.Line488.X1 = 0.0!
        Me.Line488.X2 = 7.916667!
        Me.Line488.Y1 = 0.04166667!
        Me.Line488.Y2 = 0.04166667!
        '
        'lblFamilyName
        '
        Me.lblFamilyName.Height = 0.2291667!
        Me.lblFamilyName.HyperLink = Nothing
        Me.lblFamilyName.Left = 3.958333!
        Me.lblFamilyName.Name = "lblFamilyName"
        Me.lblFamilyName.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblFamilyName.Tag = ""
        Me.lblFamilyName.Text = "Family Name"
        Me.lblFamilyName.Top = 0.375!
        Me.lblFamilyName.Width = 1.5!
        '
        'lblMemberID
        '
        Me.lblMemberID.Height = 0.2291667!
        Me.lblMemberID.HyperLink = Nothing
        Me.lblMemberID.Left = 0.08333334!
        Me.lblMemberID.Name = "lblMemberID"
        Me.lblMemberID.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblMemberID.Tag = ""
        Me.lblMemberID.Text = "ID"
        Me.lblMemberID.Top = 0.375!
        Me.lblMemberID.Width = 0.8333333!
        '
        'txtLineDescription
        '
        Me.txtLineDescription.DataField = "LineDescription"
        Me.txtLineDescription.Height = 0.1666667!
        Me.txtLineDescription.Left = 1.125!
        Me.txtLineDescription.Name = "txtLineDescription"
        Me.txtLineDescription.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtLineDescription.Tag = ""
        Me.txtLineDescription.Text = "LineDescription"
        Me.txtLineDescription.Top = 0.125!
        Me.txtLineDescription.Width = 3.916667!
        '
        'lblFamilyID
        '
        Me.lblFamilyID.Height = 0.2291667!
        Me.lblFamilyID.HyperLink = Nothing
        Me.lblFamilyID.Left = 2.75!
        Me.lblFamilyID.Name = "lblFamilyID"
        Me.lblFamilyID.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblFamilyID.Tag = ""
        Me.lblFamilyID.Text = "Family ID"
        Me.lblFamilyID.Top = 0.375!
        Me.lblFamilyID.Width = 1.083333!
        '
        'lblChildName
        '
        Me.lblChildName.Height = 0.2291667!
        Me.lblChildName.HyperLink = Nothing
        Me.lblChildName.Left = 1.0!
        Me.lblChildName.Name = "lblChildName"
        Me.lblChildName.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblChildName.Tag = ""
        Me.lblChildName.Text = "Child Name"
        Me.lblChildName.Top = 0.375!
        Me.lblChildName.Width = 1.666667!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label3
        '
        Me.Label3.DataField = "ReportMonthYear"
        Me.Label3.Height = 0.2396667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.781!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "ReportMonthYear"
        Me.Label3.Top = 0.083!
        Me.Label3.Width = 1.094!
        '
        'Label4
        '
        Me.Label4.Height = 0.24!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 5.01!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Report Month/Year:"
        Me.Label4.Top = 0.083!
        Me.Label4.Width = 1.771!
        '
        'DataSource (OleDB.1)
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\fileserver.example\Users\jdoe\Imported Re" &
    "ports.mdb"
        OleDBDataSource1.SQL = "Select * From [qrptCW115_DetailListing]"
        Me.DataSource = OleDBDataSource1
        '
        '
        '
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.03125!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBoxDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemberID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMemberName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVoucherID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMemberID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLineDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#End Region
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtFirstName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVoucherID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBoxDetail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMemberID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblMemberName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVoucherID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label486 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line487 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line488 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFamilyName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblChildName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblMemberID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtLineDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFamilyID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
