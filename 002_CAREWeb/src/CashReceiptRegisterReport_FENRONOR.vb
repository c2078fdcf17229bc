''' <summary>
''' One receipt per CashReceiptID. Group headers nest in the order added to Sections, with
''' ReceiptIDHeader outermost, so rows of one receipt must arrive next to each other or the receipt
''' splits.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class CashReceiptRegisterReport_FENRONOR
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Detail1 is KeepTogether, so one InvoiceInfo line and its rule never split across pages.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' PageFooter1 prints on every page: the run time as M/d/yyyy h:mm tt on the left, "Page N of
    ''' M" on the right, and a centered label. A 1-point rule across its top runs from x 0.209 to
    ''' 8.0.
    ''' </summary>
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    ''' <summary>
    ''' This only forwards to the base SectionReport. Nothing else is released here.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CashReceiptRegisterReport_FENRONOR))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReferenceNo = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ReferenceNoFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TransactionDate = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TransactionDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReceiptIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox8, Me.Line4, Me.TextBox3})
        Me.Detail1.Height = 0.3264583!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "InvoiceInfo"
        Me.TextBox8.Height = 0.2083333!
        Me.TextBox8.Left = 0.511!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = ""
        Me.TextBox8.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Invoice Info"
        Me.TextBox8.Top = 2.980232E-08!
        Me.TextBox8.Width = 7.489!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.511!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.208!
        Me.Line4.Width = 7.489!
        Me.Line4.X1 = 0.511!
        Me.Line4.X2 = 8.0!
        Me.Line4.Y1 = 0.208!
        Me.Line4.Y2 = 0.208!
        '
        'txtPaymentDate
        '
        Me.txtPaymentDate.DataField = "TransactionDate"
        Me.txtPaymentDate.Height = 0.2083333!
        Me.txtPaymentDate.Left = 1.51!
        Me.txtPaymentDate.Name = "txtPaymentDate"
        Me.txtPaymentDate.OutputFormat = "M/d/yyyy"
        Me.txtPaymentDate.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.txtPaymentDate.Tag = ""
        Me.txtPaymentDate.Text = "TransactionDate"
        Me.txtPaymentDate.Top = 0.6670001!
        Me.txtPaymentDate.Width = 1.75!
        '
        'txtReferenceNO
        '
        Me.txtReferenceNO.DataField = "CashReceiptID"
        Me.txtReferenceNO.Height = 0.427!
        Me.txtReferenceNO.Left = 6.77!
        Me.txtReferenceNO.Name = "txtReferenceNO"
        Me.txtReferenceNO.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.txtReferenceNO.Tag = ""
        Me.txtReferenceNO.Text = "ReferenceNo"
        Me.txtReferenceNO.Top = 0.1!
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
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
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
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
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
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: no" &
    "rmal; text-align: center"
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
        Me.Text44.OutputFormat = "$#,##0.00;($#,##0.00)"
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
        Me.Label45.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-weigh" &
    "t: normal; text-align: right"
        Me.Label45.Tag = ""
        Me.Label45.Text = "Grand Total:"
        Me.Label45.Top = 0.5313333!
        Me.Label45.Width = 1.333333!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Height = 0.0!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        Me.FamilyIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'txtFamilynameF
        '
        Me.txtFamilynameF.DataField = "FamilyName"
        Me.txtFamilynameF.Height = 0.291!
        Me.txtFamilynameF.Left = 0.166!
        Me.txtFamilynameF.Name = "txtFamilynameF"
        Me.txtFamilynameF.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtFamilynameF.Tag = "Source=FamilyName"
        Me.txtFamilynameF.Text = "FamilyName"
        Me.txtFamilynameF.Top = 1.885!
        Me.txtFamilynameF.Width = 3.76!
        '
        'txtFamilyAddressF
        '
        Me.txtFamilyAddressF.DataField = "FamilyAddress"
        Me.txtFamilyAddressF.Height = 0.291!
        Me.txtFamilyAddressF.Left = 0.166!
        Me.txtFamilyAddressF.Name = "txtFamilyAddressF"
        Me.txtFamilyAddressF.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtFamilyAddressF.Tag = "Source=FamilyAddress"
        Me.txtFamilyAddressF.Text = "FamilyAddress"
        Me.txtFamilyAddressF.Top = 2.176!
        Me.txtFamilyAddressF.Width = 3.76!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.3950001!
        Me.Shape1.Left = 5.948!
        Me.Shape1.LineWeight = 3.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.247!
        Me.Shape1.Width = 1.94715!
        '
        'txtFamilyCityF
        '
        Me.txtFamilyCityF.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityF.Height = 0.291!
        Me.txtFamilyCityF.Left = 0.166!
        Me.txtFamilyCityF.Name = "txtFamilyCityF"
        Me.txtFamilyCityF.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtFamilyCityF.Tag = "Source=FamilyCityStateZip"
        Me.txtFamilyCityF.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityF.Top = 2.467!
        Me.txtFamilyCityF.Width = 3.76!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.229!
        Me.txtAgencyName.Left = 0.166!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtAgencyName.Tag = "Source=AgencyName"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.122!
        Me.txtAgencyName.Width = 5.668!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.291!
        Me.txtAgencyAddress.Left = 0.166!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtAgencyAddress.Tag = "Source=AgencyAddress"
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.386!
        Me.txtAgencyAddress.Width = 3.26!
        '
        'txtAgencyCityStZip
        '
        Me.txtAgencyCityStZip.DataField = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Height = 0.291!
        Me.txtAgencyCityStZip.Left = 0.166!
        Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
        Me.txtAgencyCityStZip.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtAgencyCityStZip.Tag = "Source=AgencyCityStateZip"
        Me.txtAgencyCityStZip.Text = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Top = 0.677!
        Me.txtAgencyCityStZip.Width = 3.76!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.291!
        Me.txtAgencyPhone.Left = 0.166!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtAgencyPhone.Tag = "Source=AgencyPhone"
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 1.043!
        Me.txtAgencyPhone.Width = 3.76!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.229!
        Me.txtFamilyID.Left = 6.895167!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtFamilyID.Tag = "Source=familyID"
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.351!
        Me.txtFamilyID.Width = 0.8125!
        '
        'Label35
        '
        Me.Label35.Height = 0.229!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 6.083001!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Family ID:"
        Me.Label35.Top = 0.351!
        Me.Label35.Width = 0.8121667!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "TaxID"
        Me.TextBox10.Height = 0.291!
        Me.TextBox10.Left = 0.9860001!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.TextBox10.Tag = "Source=FamilyAddress"
        Me.TextBox10.Text = "ProviderTaxID"
        Me.TextBox10.Top = 1.418!
        Me.TextBox10.Width = 2.48!
        '
        'Label10
        '
        Me.Label10.Height = 0.2910001!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.1659999!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Tax ID:"
        Me.Label10.Top = 1.418!
        Me.Label10.Width = 0.8200001!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Height = 0.0!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3264583!
        Me.Shape3.Left = 6.187!
        Me.Shape3.LineWeight = 3.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0.6670001!
        Me.Shape3.Width = 1.708001!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "TransactionAmount"
        Me.TextBox1.Height = 0.2079999!
        Me.TextBox1.Left = 6.572001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = "#,##0.00;(#,##0.00)"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
        Me.TextBox1.Tag = "Source=GFT"
        Me.TextBox1.Text = "=Sum(IIf(IsNull([AppliedAmount]),0,[AppliedAmount]))"
        Me.TextBox1.Top = 0.7010002!
        Me.TextBox1.Width = 1.083333!
        '
        'Label1
        '
        Me.Label1.Height = 0.4270833!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.24!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 24pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "RECEIPT"
        Me.Label1.Top = 0.1!
        Me.Label1.Width = 1.677!
        '
        'Label2
        '
        Me.Label2.Height = 0.2919999!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5110003!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "DATE"
        Me.Label2.Top = 0.6670001!
        Me.Label2.Width = 1.198!
        '
        'Label3
        '
        Me.Label3.Height = 0.3020001!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.511!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "FROM"
        Me.Label3.Top = 1.097!
        Me.Label3.Width = 1.198!
        '
        'Label5
        '
        Me.Label5.Height = 0.2079999!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.264999!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "$"
        Me.Label5.Top = 0.7010002!
        Me.Label5.Width = 0.25!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 1.062!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.875!
        Me.Line1.Width = 5.011!
        Me.Line1.X1 = 1.062!
        Me.Line1.X2 = 6.073!
        Me.Line1.Y1 = 0.875!
        Me.Line1.Y2 = 0.875!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.124!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 1.246!
        Me.Line3.Width = 6.792!
        Me.Line3.X1 = 1.124!
        Me.Line3.X2 = 7.916!
        Me.Line3.Y1 = 1.246!
        Me.Line3.Y2 = 1.246!
        '
        'Label6
        '
        Me.Label6.Height = 0.4270833!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.124002!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 14" &
    "pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "No."
        Me.Label6.Top = 0.1!
        Me.Label6.Width = 0.579!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "FamilyName"
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 1.51!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = ""
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "FamilyName"
        Me.TextBox2.Top = 1.038!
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
        Me.TextBox4.Top = 0.959!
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
        Me.Label7.Top = 0.959!
        Me.Label7.Width = 0.8121667!
        '
        'Label8
        '
        Me.Label8.Height = 0.3020001!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.99!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "RECEIVED BY"
        Me.Label8.Top = 0.223!
        Me.Label8.Width = 1.531!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 5.521!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.5249998!
        Me.Line6.Width = 2.374!
        Me.Line6.X1 = 5.521!
        Me.Line6.X2 = 7.895!
        Me.Line6.Y1 = 0.5249998!
        Me.Line6.Y2 = 0.5249998!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "UserName"
        Me.TextBox6.Height = 0.24!
        Me.TextBox6.Left = 5.521!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = ""
        Me.TextBox6.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: left; ddo-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "UserName"
        Me.TextBox6.Top = 0.223!
        Me.TextBox6.Width = 2.374!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 1.219!
        Me.TextBox7.Left = 0.06200001!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-family: Times New Roman; font-size: 14.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "This is your receipt for a recent payment you submitted." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "It is for your records on" &
    "ly." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este es" &
    " su recibo de un pago reciente que envió." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Es sólo para sus registros."
        Me.TextBox7.Top = 0.9909999!
        Me.TextBox7.Width = 7.854001!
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
        Me.TransactionDate.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2, Me.txtPaymentDate, Me.Shape3, Me.TextBox1, Me.Label1, Me.Label2, Me.Label3, Me.Label5, Me.Line1, Me.txtReferenceNO, Me.Line3, Me.Label6, Me.TextBox4, Me.Label7, Me.Line5, Me.Line8, Me.Line9})
        Me.TransactionDate.Height = 1.486833!
        Me.TransactionDate.Name = "TransactionDate"
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.1659999!
        Me.Line5.LineWeight = 3.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.0!
        Me.Line5.Width = 7.915!
        Me.Line5.X1 = 0.1659999!
        Me.Line5.X2 = 8.081!
        Me.Line5.Y1 = 0.0!
        Me.Line5.Y2 = 0.0!
        '
        'Line8
        '
        Me.Line8.Height = 1.55!
        Me.Line8.Left = 0.1659999!
        Me.Line8.LineWeight = 3.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.0!
        Me.Line8.Width = 8.940697E-08!
        Me.Line8.X1 = 0.1659999!
        Me.Line8.X2 = 0.166!
        Me.Line8.Y1 = 0.0!
        Me.Line8.Y2 = 1.55!
        '
        'Line9
        '
        Me.Line9.Height = 1.55!
        Me.Line9.Left = 8.081!
        Me.Line9.LineWeight = 3.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.0!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 8.081!
        Me.Line9.X2 = 8.081!
        Me.Line9.Y1 = 0.0!
        Me.Line9.Y2 = 1.55!
        '
        'TransactionDateFooter
        '
        Me.TransactionDateFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.Line6, Me.TextBox6, Me.TextBox7, Me.Line7, Me.Line10, Me.Line11})
        Me.TransactionDateFooter.Height = 2.377666!
        Me.TransactionDateFooter.Name = "TransactionDateFooter"
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.166!
        Me.Line7.LineWeight = 3.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.612!
        Me.Line7.Width = 7.914999!
        Me.Line7.X1 = 0.166!
        Me.Line7.X2 = 8.080999!
        Me.Line7.Y1 = 0.612!
        Me.Line7.Y2 = 0.612!
        '
        'Line10
        '
        Me.Line10.Height = 0.612!
        Me.Line10.Left = 8.081!
        Me.Line10.LineWeight = 3.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 8.081!
        Me.Line10.X2 = 8.081!
        Me.Line10.Y1 = 0.0!
        Me.Line10.Y2 = 0.612!
        '
        'Line11
        '
        Me.Line11.Height = 0.612!
        Me.Line11.Left = 0.1659999!
        Me.Line11.LineWeight = 3.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.0!
        Me.Line11.Width = 8.940697E-08!
        Me.Line11.X1 = 0.166!
        Me.Line11.X2 = 0.1659999!
        Me.Line11.Y1 = 0.0!
        Me.Line11.Y2 = 0.612!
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
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilynameF, Me.txtFamilyAddressF, Me.Shape1, Me.txtFamilyCityF, Me.txtAgencyName, Me.txtAgencyAddress, Me.txtAgencyCityStZip, Me.txtAgencyPhone, Me.txtFamilyID, Me.Label35, Me.TextBox10, Me.Label10})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.85!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'TextBox3
        '
        Me.TextBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.TextBox3.Height = 0.326!
        Me.TextBox3.Left = 0.1660001!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Top = -9.313226E-10!
        Me.TextBox3.Width = 7.915!
        '
        'OleDBDataSource1
        '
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
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ReferenceNo)
        Me.Sections.Add(Me.TransactionDate)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.TransactionDateFooter)
        Me.Sections.Add(Me.ReferenceNoFooter)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Bound to TransactionDate with format M/d/yyyy, so month and day print without leading zeros.
    ''' It sits in the TransactionDate header to the right of the DATE label.
    ''' </summary>
    Friend WithEvents txtPaymentDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Bound to CashReceiptID, the same field ReceiptIDHeader groups on, so the number beside the
    ''' "No." label is the receipt being printed.
    ''' </summary>
    Friend WithEvents txtReferenceNO As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Zero height with CanGrow False, so it takes no space at the start of the report.
    ''' </summary>
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    ''' <summary>
    ''' ReportFooter is set Visible = False, so the grand total in Text44 never prints unless that
    ''' flag is changed.
    ''' </summary>
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line50 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' A GrandTotal summary of AppliedAmount with nulls counted as 0. The format puts negatives in
    ''' parentheses: -1234.5 prints as ($1,234.50).
    ''' </summary>
    Friend WithEvents Text44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Bound to TransactionAmount and drawn inside Shape3 next to the "$" label. Because Label5
    ''' supplies the dollar sign, this format has none: 1500 prints as 1,500.00 and -1500 as
    ''' (1,500.00).
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Its nowrap style keeps a long family name on one line instead of growing downward into the
    ''' address below it.
    ''' </summary>
    Private WithEvents txtFamilynameF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddressF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCityF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The rounded box drawn around the Family ID label and value. It spans x 5.948 to 7.895 and y
    ''' 0.247 to 0.642, which encloses Label35 at 6.083 and txtFamilyID at 6.895, both at top 0.351.
    ''' Move these together.
    ''' </summary>
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The rounded box around the amount. It spans x 6.187 to 7.895 from top 0.667, which holds
    ''' Label5 at 6.265 and TextBox1 at 6.572, both at top 0.701.
    ''' </summary>
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A fixed two-language notice with no DataField. Its lines are split by CR/LF pairs, and it
    ''' prints at top 0.991, below the closed frame in the footer.
    ''' </summary>
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Shows InvoiceInfo once per detail row. Line4 sits at 0.208, just under this 0.2083-tall box,
    ''' as its underline.
    ''' </summary>
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReferenceNo As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' ReferenceNoFooter has NewPage.After, which is what puts each receipt on its own page.
    ''' </summary>
    Private WithEvents ReferenceNoFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Holds the receipt heading. Line5 draws the frame's top edge, and Line8 and Line9 draw its
    ''' sides at x 0.166 and 8.081, the same x values TextBox3's borders continue through the detail
    ''' rows.
    ''' </summary>
    Private WithEvents TransactionDate As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Closes the frame. Line10 and Line11 drop 0.612 from the top to meet Line7, the bottom edge
    ''' at 0.612. The RECEIVED BY rule (Line6 at 0.525) therefore falls inside the frame.
    ''' </summary>
    Private WithEvents TransactionDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Zero height. It exists only to start a new group whenever CashReceiptID changes.
    ''' </summary>
    Private WithEvents ReceiptIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Bound to TaxID and printed after the "Tax ID:" label at the same top, 1.418.
    ''' </summary>
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Groups on ProviderID and holds the agency and family address block. At 2.85 inches tall, it
    ''' prints once per provider change within a receipt.
    ''' </summary>
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Zero-height footer paired with ProviderIDHeader, so a provider group adds no space when it
    ''' closes.
    ''' </summary>
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' A blank box whose thick left and right borders carry the frame's side lines through each
    ''' detail row. Left 0.166 plus width 7.915 ends at 8.081, the same x as Line8 and Line9, so
    ''' both values must move together.
    ''' </summary>
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' These calculated fields back the DataField of txtFamilynameF, TextBox2, txtFamilyCityF and
    ''' txtAgencyCityStZip. They must exist before FetchData assigns them, and their names must
    ''' match those DataField strings exactly.
    ''' </summary>
    Private Sub CashReceiptRegisterReport_Family_MimeNo_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' Each name added here becomes a field that FetchData fills on every row; the controls
        ' bind to it like a query column.
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("AgencyCityStZip")
    End Sub

    ''' <summary>
    ''' Runs for every row. It fills the calculated fields from the raw columns, so renaming
    ''' PrimaryFirstName, FamilyCity, AgencyZip and the like in the query breaks these lookups.
    ''' </summary>
    Private Sub CashReceiptRegisterReport_Family_MimeNo_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' FamilyName is built from the primary first and last name columns through
        ' Utilities.FixName, with 0 passed as its third argument.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("PrimaryFirstName").Value, Me.Fields("PrimaryLastName").Value, 0)
        ' The family and agency lines use the same helper with the same True flag, so both
        ' addresses are formatted alike.
        Me.Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("FamilyCity").Value, Me.Fields("FamilyState").Value, Me.Fields("FamilyZip").Value, True)
        Me.Fields("AgencyCityStZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZip").Value, True)
    End Sub

    ''' <summary>
    ''' This handler has no body, so the header formats with its designer settings alone: zero
    ''' height, repeated on each page.
    ''' </summary>
    Private Sub FamilyIDHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles FamilyIDHeader.Format

    End Sub

End Class
