<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CashReceiptRegisterReport_Family_MimeNo
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CashReceiptRegisterReport_Family_MimeNo))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPaymentDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtReferenceNO = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Line50 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtFamilynameF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddressF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtFamilyCityF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReferenceNo = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ReferenceNoFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TransactionDate = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TransactionDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReceiptIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtPaymentDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferenceNO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilynameF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtPaymentDate
        '
        Me.txtPaymentDate.DataField = "TransactionDate"
        Me.txtPaymentDate.Height = 0.2083333!
        Me.txtPaymentDate.Left = 1.51!
        Me.txtPaymentDate.Name = "txtPaymentDate"
        Me.txtPaymentDate.OutputFormat = resources.GetString("txtPaymentDate.OutputFormat")
        Me.txtPaymentDate.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.txtPaymentDate.Tag = ""
        Me.txtPaymentDate.Text = "TransactionDate"
        Me.txtPaymentDate.Top = 0.6730001!
        Me.txtPaymentDate.Width = 1.75!
        '
        'txtReferenceNO
        '
        Me.txtReferenceNO.DataField = "CashReceiptID"
        Me.txtReferenceNO.Height = 0.427!
        Me.txtReferenceNO.Left = 6.875!
        Me.txtReferenceNO.Name = "txtReferenceNO"
        Me.txtReferenceNO.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.txtReferenceNO.Tag = ""
        Me.txtReferenceNO.Text = "ReferenceNo"
        Me.txtReferenceNO.Top = 0.106!
        Me.txtReferenceNO.Width = 1.124583!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Line2, Me.Label15})
        Me.PageFooter1.Height = 0.314!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.25!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: normal"
        Me.ReportInfo1.Top = 0.06500001!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.896!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.06500001!
        Me.ReportInfo2.Width = 2.083!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.209!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 7.791!
        Me.Line2.X1 = 0.209!
        Me.Line2.X2 = 8.0!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.657!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.114!
        Me.Label15.Width = 1.3021!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line50, Me.Text44, Me.Label45})
        Me.ReportFooter.Height = 0.7084166!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Visible = False
        '
        'Line50
        '
        Me.Line50.Height = 0.0!
        Me.Line50.Left = 6.074!
        Me.Line50.LineWeight = 3.0!
        Me.Line50.Name = "Line50"
        Me.Line50.Tag = ""
        Me.Line50.Top = 0.448!
        Me.Line50.Width = 2.416664!
        Me.Line50.X1 = 6.074!
        Me.Line50.X2 = 8.490664!
        Me.Line50.Y1 = 0.448!
        Me.Line50.Y2 = 0.448!
        '
        'Text44
        '
        Me.Text44.DataField = "AppliedAmount"
        Me.Text44.Height = 0.1666667!
        Me.Text44.Left = 7.407333!
        Me.Text44.Name = "Text44"
        Me.Text44.OutputFormat = resources.GetString("Text44.OutputFormat")
        Me.Text44.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right" &
    ""
        Me.Text44.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text44.Tag = "Source=GFT"
        Me.Text44.Text = "=Sum(IIf(IsNull([AppliedAmount]),0,[AppliedAmount]))"
        Me.Text44.Top = 0.5313333!
        Me.Text44.Width = 1.083333!
        '
        'Label45
        '
        Me.Label45.Height = 0.1770833!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 6.032333!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right"
        Me.Label45.Tag = ""
        Me.Label45.Text = "Grand Total:"
        Me.Label45.Top = 0.5313333!
        Me.Label45.Width = 1.333333!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilynameF, Me.txtFamilyAddressF, Me.Shape1, Me.txtFamilyCityF, Me.txtAgencyName, Me.txtAgencyAddress, Me.txtAgencyCityStZip, Me.txtAgencyPhone, Me.txtFamilyID, Me.Label35})
        Me.FamilyIDHeader.Height = 2.500417!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        Me.FamilyIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'txtFamilynameF
        '
        Me.txtFamilynameF.DataField = "FamilyName"
        Me.txtFamilynameF.Height = 0.291!
        Me.txtFamilynameF.Left = 0.25!
        Me.txtFamilynameF.Name = "txtFamilynameF"
        Me.txtFamilynameF.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtFamilynameF.Tag = "Source=FamilyName"
        Me.txtFamilynameF.Text = "FamilyName"
        Me.txtFamilynameF.Top = 1.604!
        Me.txtFamilynameF.Width = 5.291667!
        '
        'txtFamilyAddressF
        '
        Me.txtFamilyAddressF.DataField = "FamilyAddress"
        Me.txtFamilyAddressF.Height = 0.291!
        Me.txtFamilyAddressF.Left = 0.25!
        Me.txtFamilyAddressF.Name = "txtFamilyAddressF"
        Me.txtFamilyAddressF.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.txtFamilyAddressF.Tag = "Source=FamilyAddress"
        Me.txtFamilyAddressF.Text = "FamilyAddress"
        Me.txtFamilyAddressF.Top = 1.895!
        Me.txtFamilyAddressF.Width = 5.291667!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.3950001!
        Me.Shape1.Left = 6.032!
        Me.Shape1.LineWeight = 3.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.224!
        Me.Shape1.Width = 1.94715!
        '
        'txtFamilyCityF
        '
        Me.txtFamilyCityF.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityF.Height = 0.291!
        Me.txtFamilyCityF.Left = 0.25!
        Me.txtFamilyCityF.Name = "txtFamilyCityF"
        Me.txtFamilyCityF.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.txtFamilyCityF.Tag = "Source=FamilyCityStateZip"
        Me.txtFamilyCityF.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityF.Top = 2.186!
        Me.txtFamilyCityF.Width = 5.291667!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.229!
        Me.txtAgencyName.Left = 0.25!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtAgencyName.Tag = "Source=AgencyName"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.09899998!
        Me.txtAgencyName.Width = 5.646!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.291!
        Me.txtAgencyAddress.Left = 0.25!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.txtAgencyAddress.Tag = "Source=AgencyAddress"
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.363!
        Me.txtAgencyAddress.Width = 3.26!
        '
        'txtAgencyCityStZip
        '
        Me.txtAgencyCityStZip.DataField = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Height = 0.291!
        Me.txtAgencyCityStZip.Left = 0.25!
        Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
        Me.txtAgencyCityStZip.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.txtAgencyCityStZip.Tag = "Source=AgencyCityStateZip"
        Me.txtAgencyCityStZip.Text = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Top = 0.654!
        Me.txtAgencyCityStZip.Width = 3.76!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.291!
        Me.txtAgencyPhone.Left = 0.25!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.txtAgencyPhone.Tag = "Source=AgencyPhone"
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 1.02!
        Me.txtAgencyPhone.Width = 3.76!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.229!
        Me.txtFamilyID.Left = 6.979167!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.txtFamilyID.Tag = "Source=familyID"
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.328!
        Me.txtFamilyID.Width = 0.8125!
        '
        'Label35
        '
        Me.Label35.Height = 0.229!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 6.167001!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Family ID:"
        Me.Label35.Top = 0.328!
        Me.Label35.Width = 0.8121667!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Height = 0.0!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'Shape2
        '
        Me.Shape2.Height = 3.044!
        Me.Shape2.Left = 0.125!
        Me.Shape2.LineWeight = 3.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Top = 0.0!
        Me.Shape2.Width = 7.959001!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.2083333!
        Me.TextBox5.Left = 1.479!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Child Care Services"
        Me.TextBox5.Top = 1.882!
        Me.TextBox5.Width = 5.396!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ReferenceNo"
        Me.TextBox3.Height = 0.2083333!
        Me.TextBox3.Left = 1.51!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "ReferenceNo"
        Me.TextBox3.Top = 1.405!
        Me.TextBox3.Width = 1.916!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3264583!
        Me.Shape3.Left = 6.292!
        Me.Shape3.LineWeight = 3.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0.673!
        Me.Shape3.Width = 1.708001!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "TransactionAmount"
        Me.TextBox1.Height = 0.2079999!
        Me.TextBox1.Left = 6.677001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
        Me.TextBox1.SummaryGroup = "FamilyIDHeader"
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.TextBox1.Tag = "Source=GFT"
        Me.TextBox1.Text = "=Sum(IIf(IsNull([AppliedAmount]),0,[AppliedAmount]))"
        Me.TextBox1.Top = 0.7070001!
        Me.TextBox1.Width = 1.083333!
        '
        'Label1
        '
        Me.Label1.Height = 0.4270833!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.24!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 24pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "RECEIPT"
        Me.Label1.Top = 0.106!
        Me.Label1.Width = 1.677!
        '
        'Label2
        '
        Me.Label2.Height = 0.2919999!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5110002!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "DATE"
        Me.Label2.Top = 0.6730001!
        Me.Label2.Width = 1.198!
        '
        'Label3
        '
        Me.Label3.Height = 0.3020001!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.511!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "FROM"
        Me.Label3.Top = 1.103!
        Me.Label3.Width = 1.198!
        '
        'Label4
        '
        Me.Label4.Height = 0.3020001!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.511!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "FOR"
        Me.Label4.Top = 1.907!
        Me.Label4.Width = 1.198!
        '
        'Label5
        '
        Me.Label5.Height = 0.2079999!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.369999!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "$"
        Me.Label5.Top = 0.7070001!
        Me.Label5.Width = 0.25!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 1.062!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.881!
        Me.Line1.Width = 5.011!
        Me.Line1.X1 = 1.062!
        Me.Line1.X2 = 6.073!
        Me.Line1.Y1 = 0.881!
        Me.Line1.Y2 = 0.881!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.124!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 1.252!
        Me.Line3.Width = 6.792!
        Me.Line3.X1 = 1.124!
        Me.Line3.X2 = 7.916!
        Me.Line3.Y1 = 1.252!
        Me.Line3.Y2 = 1.252!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 1.124!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 1.624!
        Me.Line4.Width = 6.792!
        Me.Line4.X1 = 1.124!
        Me.Line4.X2 = 7.916!
        Me.Line4.Y1 = 1.624!
        Me.Line4.Y2 = 1.624!
        '
        'Label6
        '
        Me.Label6.Height = 0.4270833!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.229001!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 14" &
    "pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "No."
        Me.Label6.Top = 0.106!
        Me.Label6.Width = 0.579!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 1.134!
        Me.Line5.LineWeight = 2.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 2.09!
        Me.Line5.Width = 6.782!
        Me.Line5.X1 = 1.134!
        Me.Line5.X2 = 7.916!
        Me.Line5.Y1 = 2.09!
        Me.Line5.Y2 = 2.09!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "FamilyName"
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 1.51!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "FamilyName"
        Me.TextBox2.Top = 1.044!
        Me.TextBox2.Width = 2.646!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "FamilyID"
        Me.TextBox4.Height = 0.2456667!
        Me.TextBox4.Left = 5.073166!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.TextBox4.Tag = "Source=familyID"
        Me.TextBox4.Text = "FamilyID"
        Me.TextBox4.Top = 0.965!
        Me.TextBox4.Width = 0.9998341!
        '
        'Label7
        '
        Me.Label7.Height = 0.2456667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.261!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Acct #:"
        Me.Label7.Top = 0.965!
        Me.Label7.Width = 0.8121667!
        '
        'Label8
        '
        Me.Label8.Height = 0.3020001!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.011!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "RECEIVED BY"
        Me.Label8.Top = 2.364!
        Me.Label8.Width = 1.531!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 5.542!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 2.666!
        Me.Line6.Width = 2.374!
        Me.Line6.X1 = 5.542!
        Me.Line6.X2 = 7.916!
        Me.Line6.Y1 = 2.666!
        Me.Line6.Y2 = 2.666!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "UserName"
        Me.TextBox6.Height = 0.24!
        Me.TextBox6.Left = 5.542!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "UserName"
        Me.TextBox6.Top = 2.364!
        Me.TextBox6.Width = 2.374!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 1.219!
        Me.TextBox7.Left = 0.125!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-family: Times New Roman; font-size: 14.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "This is your receipt for a recent payment you submitted." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "It is for your records only." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este es s" &
    "u recibo de un pago reciente que envió." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Es sólo para sus regi" &
    "stros."
        Me.TextBox7.Top = 3.241!
        Me.TextBox7.Width = 7.854001!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "InvoiceInfo"
        Me.TextBox8.Height = 0.2083333!
        Me.TextBox8.Left = 3.592!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Invoice Info"
        Me.TextBox8.Top = 1.405!
        Me.TextBox8.Width = 4.324!
        '
        'ReferenceNo
        '
        Me.ReferenceNo.Height = 0.0!
        Me.ReferenceNo.Name = "ReferenceNo"
        '
        'ReferenceNoFooter
        '
        Me.ReferenceNoFooter.Height = 0.0!
        Me.ReferenceNoFooter.Name = "ReferenceNoFooter"
        Me.ReferenceNoFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'TransactionDate
        '
        Me.TransactionDate.Height = 0.0!
        Me.TransactionDate.Name = "TransactionDate"
        '
        'TransactionDateFooter
        '
        Me.TransactionDateFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox8, Me.TextBox2, Me.TextBox5, Me.TextBox3, Me.txtPaymentDate, Me.Shape3, Me.TextBox1, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Line1, Me.txtReferenceNO, Me.Line3, Me.Line4, Me.Label6, Me.Line5, Me.TextBox4, Me.Label7, Me.Label8, Me.Line6, Me.TextBox6, Me.TextBox7, Me.Shape2})
        Me.TransactionDateFooter.Height = 4.565!
        Me.TransactionDateFooter.Name = "TransactionDateFooter"
        '
        'ReceiptIDHeader
        '
        Me.ReceiptIDHeader.DataField = "CashReceiptID"
        Me.ReceiptIDHeader.Height = 0.0!
        Me.ReceiptIDHeader.Name = "ReceiptIDHeader"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'CashReceiptRegisterReport_Family_MimeNo
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCashReceiptRegister]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.177084!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ReceiptIDHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.ReferenceNo)
        Me.Sections.Add(Me.TransactionDate)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.TransactionDateFooter)
        Me.Sections.Add(Me.ReferenceNoFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: itali" &
            "c", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtPaymentDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferenceNO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilynameF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtPaymentDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtReferenceNO As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line50 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilynameF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddressF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCityF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReferenceNo As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ReferenceNoFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TransactionDate As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TransactionDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReceiptIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
