<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ARTransactionReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ARTransactionReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblInvoiceDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblInvoiceNo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtInvoiceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInvoiceNo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TransactionType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTransactionTypeCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFrom = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVoid = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblHeader = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ARTransactionReport_TotalByProgram = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FamilyNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FamilyNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramGroupIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramGroupIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.lblInvoiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInvoiceNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransactionTypeCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblInvoiceDate, Me.lblInvoiceNo, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Line1, Me.Label10})
        Me.PageHeader.Height = 0.3649166!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblInvoiceDate
        '
        Me.lblInvoiceDate.Height = 0.2083333!
        Me.lblInvoiceDate.HyperLink = Nothing
        Me.lblInvoiceDate.Left = 0!
        Me.lblInvoiceDate.Name = "lblInvoiceDate"
        Me.lblInvoiceDate.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.lblInvoiceDate.Tag = "DetachedLabel"
        Me.lblInvoiceDate.Text = "Date"
        Me.lblInvoiceDate.Top = 0.04166667!
        Me.lblInvoiceDate.Width = 0.5560001!
        '
        'lblInvoiceNo
        '
        Me.lblInvoiceNo.Height = 0.2083333!
        Me.lblInvoiceNo.HyperLink = Nothing
        Me.lblInvoiceNo.Left = 0.59!
        Me.lblInvoiceNo.Name = "lblInvoiceNo"
        Me.lblInvoiceNo.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.lblInvoiceNo.Tag = "DetachedLabel"
        Me.lblInvoiceNo.Text = "Invoice No"
        Me.lblInvoiceNo.Top = 0.042!
        Me.lblInvoiceNo.Width = 0.7739993!
        '
        'Label1
        '
        Me.Label1.Height = 0.208!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.406!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "Trans Type" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1.Top = 0.042!
        Me.Label1.Width = 0.875!
        '
        'Label2
        '
        Me.Label2.Height = 0.208!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.2603!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "Description" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label2.Top = 0.04199999!
        Me.Label2.Width = 1.9375!
        '
        'Label3
        '
        Me.Label3.Height = 0.208!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.4998!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Child ID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label3.Top = 0.04199999!
        Me.Label3.Width = 0.625!
        '
        'Label4
        '
        Me.Label4.Height = 0.208!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 5.176899!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = "Child Name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label4.Top = 0.04199999!
        Me.Label4.Width = 1.229101!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.479!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label5.Tag = "DetachedLabel"
        Me.Label5.Text = "Program" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label5.Top = 0.04199999!
        Me.Label5.Width = 0.75!
        '
        'Label6
        '
        Me.Label6.Height = 0.208!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 7.857699!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label6.Tag = "DetachedLabel"
        Me.Label6.Text = "Void" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label6.Top = 0.04199999!
        Me.Label6.Width = 0.375!
        '
        'Label7
        '
        Me.Label7.Height = 0.208!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 9.083!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.Label7.Tag = "DetachedLabel"
        Me.Label7.Text = "Amount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label7.Top = 0.042!
        Me.Label7.Width = 0.9167!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0!
        Me.Line1.LineColor = System.Drawing.Color.Navy
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.31!
        Me.Line1.Width = 10.0!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.0!
        Me.Line1.Y1 = 0.31!
        Me.Line1.Y2 = 0.31!
        '
        'Label10
        '
        Me.Label10.Height = 0.208!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 8.27!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label10.Tag = "DetachedLabel"
        Me.Label10.Text = "User Name"
        Me.Label10.Top = 0.042!
        Me.Label10.Width = 0.738!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceDate, Me.txtInvoiceNo, Me.TransactionType, Me.txtDescription, Me.txtChildID, Me.txtProgram, Me.txtTotal, Me.txtTransactionTypeCode, Me.txtStartDate, Me.txtStopDate, Me.lblFrom, Me.lblTo, Me.txtVoid, Me.txtChildName, Me.TextBox11})
        Me.Detail.Height = 0.1666667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtInvoiceDate
        '
        Me.txtInvoiceDate.CanGrow = False
        Me.txtInvoiceDate.DataField = "InvoiceDate"
        Me.txtInvoiceDate.Height = 0.1666667!
        Me.txtInvoiceDate.Left = 0!
        Me.txtInvoiceDate.Name = "txtInvoiceDate"
        Me.txtInvoiceDate.OutputFormat = "M/d/yyyy"
        Me.txtInvoiceDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtInvoiceDate.Tag = ""
        Me.txtInvoiceDate.Text = "InvoiceDate"
        Me.txtInvoiceDate.Top = 0!
        Me.txtInvoiceDate.Width = 0.556!
        '
        'txtInvoiceNo
        '
        Me.txtInvoiceNo.CanGrow = False
        Me.txtInvoiceNo.DataField = "InvoiceID"
        Me.txtInvoiceNo.Height = 0.1666667!
        Me.txtInvoiceNo.Left = 0.7730001!
        Me.txtInvoiceNo.Name = "txtInvoiceNo"
        Me.txtInvoiceNo.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtInvoiceNo.Tag = ""
        Me.txtInvoiceNo.Text = "InvoiceID"
        Me.txtInvoiceNo.Top = 0.0!
        Me.txtInvoiceNo.Width = 0.5913333!
        '
        'TransactionType
        '
        Me.TransactionType.CanGrow = False
        Me.TransactionType.DataField = "TransactionType"
        Me.TransactionType.Height = 0.1666667!
        Me.TransactionType.Left = 1.364!
        Me.TransactionType.Name = "TransactionType"
        Me.TransactionType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TransactionType.Tag = ""
        Me.TransactionType.Text = "TransactionType"
        Me.TransactionType.Top = 0.0!
        Me.TransactionType.Width = 0.9166667!
        '
        'txtDescription
        '
        Me.txtDescription.DataField = "Description"
        Me.txtDescription.Height = 0.1666667!
        Me.txtDescription.Left = 2.426917!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "Description"
        Me.txtDescription.Top = 0.0!
        Me.txtDescription.Width = 2.09375!
        '
        'txtChildID
        '
        Me.txtChildID.CanGrow = False
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 4.426917!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.0!
        Me.txtChildID.Width = 0.7291667!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramName"
        Me.txtProgram.Height = 0.1666667!
        Me.txtProgram.Left = 6.479!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProgram.Tag = ""
        Me.txtProgram.Text = "ProgramName"
        Me.txtProgram.Top = 0.0!
        Me.txtProgram.Width = 1.358001!
        '
        'txtTotal
        '
        Me.txtTotal.CanGrow = False
        Me.txtTotal.DataField = "Total"
        Me.txtTotal.Height = 0.1666667!
        Me.txtTotal.Left = 9.158!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "Total"
        Me.txtTotal.Top = 0.0!
        Me.txtTotal.Width = 0.8416672!
        '
        'txtTransactionTypeCode
        '
        Me.txtTransactionTypeCode.CanGrow = False
        Me.txtTransactionTypeCode.DataField = "TransactionTypeCode"
        Me.txtTransactionTypeCode.Height = 0.1666667!
        Me.txtTransactionTypeCode.Left = 0.0!
        Me.txtTransactionTypeCode.Name = "txtTransactionTypeCode"
        Me.txtTransactionTypeCode.Style = "background-color: #3366FF; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: left"
        Me.txtTransactionTypeCode.Tag = ""
        Me.txtTransactionTypeCode.Text = "TransactionTypeCode"
        Me.txtTransactionTypeCode.Top = 0.0!
        Me.txtTransactionTypeCode.Visible = False
        Me.txtTransactionTypeCode.Width = 0.3333333!
        '
        'txtStartDate
        '
        Me.txtStartDate.CanGrow = False
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 2.656083!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = "M/d/yyyy"
        Me.txtStartDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0.0!
        Me.txtStartDate.Width = 0.625!
        '
        'txtStopDate
        '
        Me.txtStopDate.CanGrow = False
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 3.57275!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = "M/d/yyyy"
        Me.txtStopDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 0.0!
        Me.txtStopDate.Width = 0.625!
        '
        'lblFrom
        '
        Me.lblFrom.Height = 0.1666667!
        Me.lblFrom.HyperLink = Nothing
        Me.lblFrom.Left = 2.281083!
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblFrom.Tag = ""
        Me.lblFrom.Text = "From"
        Me.lblFrom.Top = 0.0!
        Me.lblFrom.Width = 0.3645833!
        '
        'lblTo
        '
        Me.lblTo.Height = 0.1666667!
        Me.lblTo.HyperLink = Nothing
        Me.lblTo.Left = 3.281083!
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblTo.Tag = ""
        Me.lblTo.Text = "To"
        Me.lblTo.Top = 0.0!
        Me.lblTo.Width = 0.2916667!
        '
        'txtVoid
        '
        Me.txtVoid.CanGrow = False
        Me.txtVoid.DataField = "Void"
        Me.txtVoid.Height = 0.1666667!
        Me.txtVoid.Left = 7.836832!
        Me.txtVoid.Name = "txtVoid"
        Me.txtVoid.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtVoid.Tag = ""
        Me.txtVoid.Text = "Void"
        Me.txtVoid.Top = 0.0!
        Me.txtVoid.Width = 0.375!
        '
        'txtChildName
        '
        Me.txtChildName.CanGrow = False
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 5.176917!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.291667!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "UserName"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 8.27!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "UserName"
        Me.TextBox11.Top = 0.0!
        Me.TextBox11.Width = 0.8380001!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label9})
        Me.PageFooter1.Height = 0.396!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.042!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal"
        Me.ReportInfo1.Top = 0.196!
        Me.ReportInfo1.Width = 2.417!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.833!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.196!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label9
        '
        Me.Label9.Height = 0.2083333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.04199982!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: center"
        Me.Label9.Tag = ""
        Me.Label9.Text = "CARE"
        Me.Label9.Top = 0.196!
        Me.Label9.Width = 9.916!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblHeader})
        Me.ReportHeader.Height = 0.625!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblHeader
        '
        Me.lblHeader.Height = 0.3541667!
        Me.lblHeader.HyperLink = Nothing
        Me.lblHeader.Left = 0.04166667!
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 2" &
    "0pt; font-style: italic; font-weight: bold; text-align: left"
        Me.lblHeader.Tag = ""
        Me.lblHeader.Text = "Family Fee Transaction Report"
        Me.lblHeader.Top = 0.04166667!
        Me.lblHeader.Width = 3.958333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ARTransactionReport_TotalByProgram, Me.TextBox10, Me.Label8})
        Me.ReportFooter.Height = 0.666667!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ARTransactionReport_TotalByProgram
        '
        Me.ARTransactionReport_TotalByProgram.CloseBorder = False
        Me.ARTransactionReport_TotalByProgram.Height = 0.24!
        Me.ARTransactionReport_TotalByProgram.Left = 2.916!
        Me.ARTransactionReport_TotalByProgram.Name = "ARTransactionReport_TotalByProgram"
        Me.ARTransactionReport_TotalByProgram.Report = Nothing
        Me.ARTransactionReport_TotalByProgram.ReportName = "ARTransactionReport_TotalByProgram"
        Me.ARTransactionReport_TotalByProgram.Top = 0.375!
        Me.ARTransactionReport_TotalByProgram.Width = 7.084028!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "Total"
        Me.TextBox10.Height = 0.2!
        Me.TextBox10.Left = 8.542001!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox10.Style = "font-size: 10pt; text-align: right"
        Me.TextBox10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox10.Text = "Total"
        Me.TextBox10.Top = 0.0!
        Me.TextBox10.Width = 1.4583!
        '
        'Label8
        '
        Me.Label8.Height = 0.1979167!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.177!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: right"
        Me.Label8.Text = "Grand Total"
        Me.Label8.Top = 0.001999997!
        Me.Label8.Width = 3.25!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox5})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 0.4166667!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "FamilyID"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 0.0417!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic"
        Me.TextBox1.Text = "FamilyID"
        Me.TextBox1.Top = 0.05!
        Me.TextBox1.Width = 0.6667!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "FamilyName"
        Me.TextBox2.Height = 0.2!
        Me.TextBox2.Left = 0.75!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic"
        Me.TextBox2.Text = "FamilyName"
        Me.TextBox2.Top = 0.05000001!
        Me.TextBox2.Width = 2.0833!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "TestValue"
        Me.TextBox5.Height = 0.2!
        Me.TextBox5.Left = 5.177!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Text = "TextBox5"
        Me.TextBox5.Top = 0.05!
        Me.TextBox5.Width = 3.365001!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox3, Me.TextBox4, Me.Line3})
        Me.FamilyIDFooter.Height = 0.3645833!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "FamilyName"
        Me.TextBox3.Height = 0.2!
        Me.TextBox3.Left = 6.344!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; te" &
    "xt-align: right"
        Me.TextBox3.Text = "FamilyName"
        Me.TextBox3.Top = 0.062!
        Me.TextBox3.Width = 2.0833!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "Total"
        Me.TextBox4.Height = 0.2!
        Me.TextBox4.Left = 8.542001!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox4.Style = "font-size: 8pt; text-align: right"
        Me.TextBox4.SummaryGroup = "FamilyIDHeader"
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox4.Text = "Total"
        Me.TextBox4.Top = 0.062!
        Me.TextBox4.Width = 1.4583!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 8.542001!
        Me.Line3.LineColor = System.Drawing.Color.Navy
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 1.4583!
        Me.Line3.X1 = 8.542001!
        Me.Line3.X2 = 10.0003!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'FamilyNameHeader
        '
        Me.FamilyNameHeader.DataField = "FamilyName"
        Me.FamilyNameHeader.Height = 0.0!
        Me.FamilyNameHeader.Name = "FamilyNameHeader"
        '
        'FamilyNameFooter
        '
        Me.FamilyNameFooter.Height = 0.0!
        Me.FamilyNameFooter.Name = "FamilyNameFooter"
        '
        'ProgramGroupIDHeader
        '
        Me.ProgramGroupIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox8, Me.TextBox9})
        Me.ProgramGroupIDHeader.DataField = "ProgramGroupID"
        Me.ProgramGroupIDHeader.Height = 0.2083!
        Me.ProgramGroupIDHeader.Name = "ProgramGroupIDHeader"
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "ProgramGroupIDLabel"
        Me.TextBox8.Height = 0.2!
        Me.TextBox8.Left = 0.0!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: normal; f" &
    "ont-weight: bold"
        Me.TextBox8.Text = "ProgramGroupIDLabel"
        Me.TextBox8.Top = 0.0!
        Me.TextBox8.Width = 0.7500001!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "ProgramGroupIDName"
        Me.TextBox9.Height = 0.2!
        Me.TextBox9.Left = 0.7500001!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-style: normal; " &
    "font-weight: bold; text-align: left"
        Me.TextBox9.Text = "ProgramGroupIDName"
        Me.TextBox9.Top = 0.0!
        Me.TextBox9.Width = 5.9683!
        '
        'ProgramGroupIDFooter
        '
        Me.ProgramGroupIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox6, Me.TextBox7})
        Me.ProgramGroupIDFooter.Height = 0.3333!
        Me.ProgramGroupIDFooter.Name = "ProgramGroupIDFooter"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "Total"
        Me.TextBox6.Height = 0.2!
        Me.TextBox6.Left = 8.542001!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.TextBox6.Style = "font-size: 10pt; text-align: right"
        Me.TextBox6.SummaryGroup = "ProgramGroupIDHeader"
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox6.Text = "Total"
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 1.4583!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "ProgramGroupIDName"
        Me.TextBox7.Height = 0.2!
        Me.TextBox7.Left = 2.459!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Navy; font-family: Times New Roman; font-size: 10pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.TextBox7.Text = "ProgramGroupIDName"
        Me.TextBox7.Top = 0.0!
        Me.TextBox7.Width = 5.9683!
        '
        'OleDBDataSource1
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptARLedgerTransaction]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.057!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProgramGroupIDHeader)
        Me.Sections.Add(Me.FamilyNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.FamilyNameFooter)
        Me.Sections.Add(Me.ProgramGroupIDFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: itali" &
            "c", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblInvoiceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInvoiceNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransactionTypeCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtInvoiceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtInvoiceNo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TransactionType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTransactionTypeCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblFrom As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblTo As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtVoid As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents lblHeader As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents ARTransactionReport_TotalByProgram As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents lblInvoiceDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblInvoiceNo As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FamilyNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramGroupIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramGroupIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
