<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CashReceiptRegisterReport_Family
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Report overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CashReceiptRegisterReport_Family))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTransType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentmethod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInvNo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtReferenceNO = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblRegister = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtUserNameHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUserName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblExceptions = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Line50 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentmethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferenceNO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRegister, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUserNameHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblExceptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Line1})
        Me.PageHeader.Height = 0.4366667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.3429167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Times New Roman; font-size: 9.75pt; font-weight: bold"
        Me.Label1.Text = vbCrLf & "Family Name"
        Me.Label1.Top = 0!
        Me.Label1.Width = 1.719!
        '
        'Label2
        '
        Me.Label2.Height = 0.343!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.719!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: Times New Roman; font-size: 9.75pt; font-weight: bold"
        Me.Label2.Text = "Reference Number"
        Me.Label2.Top = 0!
        Me.Label2.Width = 0.7390001!
        '
        'Label3
        '
        Me.Label3.Height = 0.343!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.458!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: Times New Roman; font-size: 9.75pt; font-weight: bold"
        Me.Label3.Text = "Trans. Date"
        Me.Label3.Top = 0!
        Me.Label3.Width = 0.667!
        '
        'Label4
        '
        Me.Label4.Height = 0.343!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.125!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: Times New Roman; font-size: 9.75pt; font-weight: bold"
        Me.Label4.Text = "Transaction Type"
        Me.Label4.Top = 0!
        Me.Label4.Width = 0.8329999!
        '
        'Label5
        '
        Me.Label5.Height = 0.343!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.958!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: Times New Roman; font-size: 9.75pt; font-weight: bold"
        Me.Label5.Text = "Invoice Number"
        Me.Label5.Top = 0!
        Me.Label5.Width = 0.5840003!
        '
        'Label6
        '
        Me.Label6.Height = 0.343!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.542!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: Times New Roman; font-size: 9.75pt; font-weight: bold"
        Me.Label6.Text = "Program Code"
        Me.Label6.Top = 0!
        Me.Label6.Width = 0.5830004!
        '
        'Label7
        '
        Me.Label7.Height = 0.343!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.125!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: Times New Roman; font-size: 9.75pt; font-weight: bold"
        Me.Label7.Text = vbCrLf & "Program Name"
        Me.Label7.Top = 0!
        Me.Label7.Width = 1.25!
        '
        'Label8
        '
        Me.Label8.Height = 0.343!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.375!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: Times New Roman; font-size: 9.75pt; font-weight: bold"
        Me.Label8.Text = "Payment Method"
        Me.Label8.Top = 0!
        Me.Label8.Width = 0.6250002!
        '
        'Label9
        '
        Me.Label9.Height = 0.343!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 7.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: Times New Roman; font-size: 9.75pt; font-weight: bold"
        Me.Label9.Text = vbCrLf & "Description" & vbCrLf
        Me.Label9.Top = 0!
        Me.Label9.Width = 2.375!
        '
        'Label10
        '
        Me.Label10.Height = 0.343!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 9.479!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: Times New Roman; font-size: 9.75pt; font-weight: bold; text-align: " &
    "right"
        Me.Label10.Text = "Applied Amount"
        Me.Label10.Top = 0!
        Me.Label10.Width = 0.9380007!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.396!
        Me.Line1.Width = 10.42!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.42!
        Me.Line1.Y1 = 0.396!
        Me.Line1.Y2 = 0.396!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyID, Me.txtPaymentDate, Me.txtTransType, Me.txtPaymentmethod, Me.txtInvNo, Me.txtDescription, Me.txtPaymentTotal, Me.txtReferenceNO, Me.txtParentName, Me.ProgramCode, Me.ProgramName})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.2083333!
        Me.txtFamilyID.Left = 0!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.04166667!
        Me.txtFamilyID.Width = 0.5625!
        '
        'txtPaymentDate
        '
        Me.txtPaymentDate.DataField = "TransactionDate"
        Me.txtPaymentDate.Height = 0.2083333!
        Me.txtPaymentDate.Left = 2.458333!
        Me.txtPaymentDate.Name = "txtPaymentDate"
        Me.txtPaymentDate.OutputFormat = resources.GetString("txtPaymentDate.OutputFormat")
        Me.txtPaymentDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtPaymentDate.Tag = ""
        Me.txtPaymentDate.Text = "TransactionDate"
        Me.txtPaymentDate.Top = 0.04166667!
        Me.txtPaymentDate.Width = 0.6666667!
        '
        'txtTransType
        '
        Me.txtTransType.DataField = "TransactionType"
        Me.txtTransType.Height = 0.2083333!
        Me.txtTransType.Left = 3.125!
        Me.txtTransType.Name = "txtTransType"
        Me.txtTransType.OutputFormat = resources.GetString("txtTransType.OutputFormat")
        Me.txtTransType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtTransType.Tag = ""
        Me.txtTransType.Text = "TransactionType"
        Me.txtTransType.Top = 0.04166667!
        Me.txtTransType.Width = 0.8326389!
        '
        'txtPaymentmethod
        '
        Me.txtPaymentmethod.DataField = "PaymentMethod"
        Me.txtPaymentmethod.Height = 0.2083333!
        Me.txtPaymentmethod.Left = 6.375!
        Me.txtPaymentmethod.Name = "txtPaymentmethod"
        Me.txtPaymentmethod.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtPaymentmethod.Tag = ""
        Me.txtPaymentmethod.Text = "PaymentMethod"
        Me.txtPaymentmethod.Top = 0.04166667!
        Me.txtPaymentmethod.Width = 0.625!
        '
        'txtInvNo
        '
        Me.txtInvNo.DataField = "InvoiceID"
        Me.txtInvNo.Height = 0.2083333!
        Me.txtInvNo.Left = 3.958333!
        Me.txtInvNo.Name = "txtInvNo"
        Me.txtInvNo.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtInvNo.Tag = ""
        Me.txtInvNo.Text = "InvoiceID"
        Me.txtInvNo.Top = 0.04166667!
        Me.txtInvNo.Width = 0.5833333!
        '
        'txtDescription
        '
        Me.txtDescription.DataField = "Description"
        Me.txtDescription.Height = 0.2083333!
        Me.txtDescription.Left = 7.0!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "Description"
        Me.txtDescription.Top = 0.04166667!
        Me.txtDescription.Width = 2.375!
        '
        'txtPaymentTotal
        '
        Me.txtPaymentTotal.DataField = "AppliedAmount"
        Me.txtPaymentTotal.Height = 0.2083333!
        Me.txtPaymentTotal.Left = 9.375!
        Me.txtPaymentTotal.Name = "txtPaymentTotal"
        Me.txtPaymentTotal.OutputFormat = resources.GetString("txtPaymentTotal.OutputFormat")
        Me.txtPaymentTotal.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t"
        Me.txtPaymentTotal.Tag = "Source=FeeTotal"
        Me.txtPaymentTotal.Text = "AppliedAmount"
        Me.txtPaymentTotal.Top = 0.04166667!
        Me.txtPaymentTotal.Width = 1.041667!
        '
        'txtReferenceNO
        '
        Me.txtReferenceNO.DataField = "ReferenceNo"
        Me.txtReferenceNO.Height = 0.2083333!
        Me.txtReferenceNO.Left = 1.71875!
        Me.txtReferenceNO.Name = "txtReferenceNO"
        Me.txtReferenceNO.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtReferenceNO.Tag = ""
        Me.txtReferenceNO.Text = "ReferenceNo"
        Me.txtReferenceNO.Top = 0.04166667!
        Me.txtReferenceNO.Width = 0.7395833!
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "FamilyName"
        Me.txtParentName.Height = 0.2083333!
        Me.txtParentName.Left = 0.5625!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtParentName.Tag = "Source=ParentName"
        Me.txtParentName.Text = "FamilyName"
        Me.txtParentName.Top = 0.04166667!
        Me.txtParentName.Width = 1.15625!
        '
        'ProgramCode
        '
        Me.ProgramCode.DataField = "ProgramCode"
        Me.ProgramCode.Height = 0.2083333!
        Me.ProgramCode.Left = 4.541667!
        Me.ProgramCode.Name = "ProgramCode"
        Me.ProgramCode.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.ProgramCode.Tag = ""
        Me.ProgramCode.Text = "ProgramCode"
        Me.ProgramCode.Top = 0.04166667!
        Me.ProgramCode.Width = 0.5833333!
        '
        'ProgramName
        '
        Me.ProgramName.DataField = "ProgramName"
        Me.ProgramName.Height = 0.2083333!
        Me.ProgramName.Left = 5.125!
        Me.ProgramName.Name = "ProgramName"
        Me.ProgramName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.ProgramName.Tag = ""
        Me.ProgramName.Text = "ProgramName"
        Me.ProgramName.Top = 0.04166667!
        Me.ProgramName.Width = 1.25!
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
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: normal"
        Me.ReportInfo1.Top = 0.114!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 7.292!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.114!
        Me.ReportInfo2.Width = 3.125!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.052!
        Me.Line2.Width = 10.42!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 10.42!
        Me.Line2.Y1 = 0.052!
        Me.Line2.Y2 = 0.052!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.578!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.131!
        Me.Label15.Width = 1.3021!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblExceptions, Me.Line42, Me.Line43, Me.txtUserNameHeader, Me.txtUserName, Me.lblRegister})
        Me.ReportHeader.Height = 0.7083333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblRegister
        '
        Me.lblRegister.DataField = ""
        Me.lblRegister.Height = 0.4270833!
        Me.lblRegister.HyperLink = Nothing
        Me.lblRegister.Left = 0.0!
        Me.lblRegister.Name = "lblRegister"
        Me.lblRegister.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size: " &
    "24pt; font-weight: bold; text-align: left"
        Me.lblRegister.Tag = ""
        Me.lblRegister.Text = "Cash Receipts Register"
        Me.lblRegister.Top = 0.08333334!
        Me.lblRegister.Width = 4.177083!
        '
        'Line42
        '
        Me.Line42.Height = 0.0!
        Me.Line42.Left = 0!
        Me.Line42.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line42.LineWeight = 2.0!
        Me.Line42.Name = "Line42"
        Me.Line42.Tag = ""
        Me.Line42.Top = 0.5833333!
        Me.Line42.Width = 10.41667!
        Me.Line42.X1 = 0!
        Me.Line42.X2 = 10.41667!
        Me.Line42.Y1 = 0.5833333!
        Me.Line42.Y2 = 0.5833333!
        '
        'Line43
        '
        Me.Line43.Height = 0.0!
        Me.Line43.Left = 0!
        Me.Line43.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line43.LineWeight = 2.0!
        Me.Line43.Name = "Line43"
        Me.Line43.Tag = ""
        Me.Line43.Top = 0.625!
        Me.Line43.Width = 10.41667!
        Me.Line43.X1 = 0!
        Me.Line43.X2 = 10.41667!
        Me.Line43.Y1 = 0.625!
        Me.Line43.Y2 = 0.625!
        '
        'txtUserNameHeader
        '
        Me.txtUserNameHeader.Height = 0.1666667!
        Me.txtUserNameHeader.Left = 4.25!
        Me.txtUserNameHeader.Name = "txtUserNameHeader"
        Me.txtUserNameHeader.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtUserNameHeader.Tag = ""
        Me.txtUserNameHeader.Text = "=""For user "" & [UserName]"
        Me.txtUserNameHeader.Top = 0.3333333!
        Me.txtUserNameHeader.Width = 6.166667!
        '
        'txtUserName
        '
        Me.txtUserName.DataField = "UserName"
        Me.txtUserName.Height = 0.1979167!
        Me.txtUserName.Left = 4.25!
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Style = "background-color: PaleTurquoise"
        Me.txtUserName.Text = "UserName"
        Me.txtUserName.Top = 0.083!
        Me.txtUserName.Visible = False
        Me.txtUserName.Width = 1.0!
        '
        'lblExceptions
        '
        Me.lblExceptions.DataField = ""
        Me.lblExceptions.Height = 0.4270833!
        Me.lblExceptions.HyperLink = Nothing
        Me.lblExceptions.Left = 0.0!
        Me.lblExceptions.Name = "lblExceptions"
        Me.lblExceptions.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.lblExceptions.Tag = ""
        Me.lblExceptions.Text = "Cash Receipts Exceptions"
        Me.lblExceptions.Top = 0.083!
        Me.lblExceptions.Width = 4.177083!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line50, Me.Text44, Me.Label45})
        Me.ReportFooter.Height = 0.7083333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Line50
        '
        Me.Line50.Height = 0.0!
        Me.Line50.Left = 8.041667!
        Me.Line50.LineWeight = 3.0!
        Me.Line50.Name = "Line50"
        Me.Line50.Tag = ""
        Me.Line50.Top = 0.375!
        Me.Line50.Width = 2.416663!
        Me.Line50.X1 = 8.041667!
        Me.Line50.X2 = 10.45833!
        Me.Line50.Y1 = 0.375!
        Me.Line50.Y2 = 0.375!
        '
        'Text44
        '
        Me.Text44.DataField = "AppliedAmount"
        Me.Text44.Height = 0.1666667!
        Me.Text44.Left = 9.375!
        Me.Text44.Name = "Text44"
        Me.Text44.OutputFormat = resources.GetString("Text44.OutputFormat")
        Me.Text44.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t"
        Me.Text44.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text44.Tag = "Source=GFT"
        Me.Text44.Text = "=Sum(IIf(IsNull([AppliedAmount]),0,[AppliedAmount]))"
        Me.Text44.Top = 0.4583333!
        Me.Text44.Width = 1.083333!
        '
        'Label45
        '
        Me.Label45.Height = 0.1770833!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 8.0!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right"
        Me.Label45.Tag = ""
        Me.Label45.Text = "Grand Total:"
        Me.Label45.Top = 0.4583333!
        Me.Label45.Width = 1.333333!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 0.0!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.Label11, Me.Line3})
        Me.FamilyIDFooter.Height = 0.4166667!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "AppliedAmount"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 9.375!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t"
        Me.TextBox1.SummaryGroup = "FamilyIDHeader"
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox1.Tag = "Source=GFT"
        Me.TextBox1.Text = "=Sum(IIf(IsNull([AppliedAmount]),0,[AppliedAmount]))"
        Me.TextBox1.Top = 0.114!
        Me.TextBox1.Width = 1.083333!
        '
        'Label11
        '
        Me.Label11.Height = 0.1770833!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 8.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Family Total:"
        Me.Label11.Top = 0.114!
        Me.Label11.Width = 1.333333!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 8.042001!
        Me.Line3.LineWeight = 3.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 2.377999!
        Me.Line3.X1 = 10.42!
        Me.Line3.X2 = 8.042001!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'CashReceiptRegisterReport_Family
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport2" &
    "000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCashReceiptRegister]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.4583!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentmethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferenceNO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRegister, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUserNameHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblExceptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPaymentDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTransType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPaymentmethod As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtInvNo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPaymentTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtReferenceNO As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents lblRegister As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line43 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtUserNameHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line50 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtUserName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblExceptions As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
