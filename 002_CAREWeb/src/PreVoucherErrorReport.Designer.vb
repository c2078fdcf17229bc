<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PreVoucherErrorReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'Report overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PreVoucherErrorReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line81 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtText1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtText0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblLabel0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtText0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLabel0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line81, Me.ReportInfo1})
        Me.PageHeader.Height = 0.7708333!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4583333!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.5!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "color: #003366; font-family: Times New Roman; font-size: 26pt; font-weight: norma" &
    "l; text-align: center"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Pre-Voucher Error Report"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 5.666667!
        '
        'Line81
        '
        Me.Line81.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Line81.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Line81.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Line81.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Line81.Height = 0.0!
        Me.Line81.Left = 0.0!
        Me.Line81.LineWeight = 3.0!
        Me.Line81.Name = "Line81"
        Me.Line81.Tag = ""
        Me.Line81.Top = 0.75!
        Me.Line81.Width = 6.5!
        Me.Line81.X1 = 0.0!
        Me.Line81.X2 = 6.5!
        Me.Line81.Y1 = 0.75!
        Me.Line81.Y2 = 0.75!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: normal; font-weigh" &
    "t: normal"
        Me.ReportInfo1.Top = 0.5!
        Me.ReportInfo1.Width = 3.1667!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtText1, Me.lblLabel1, Me.txtText2, Me.lblLabel2, Me.txtText3, Me.lblLabel3, Me.txtText4, Me.lblLabel4, Me.txtText5, Me.lblLabel5, Me.txtText6, Me.lblLabel6, Me.txtText7, Me.lblLabel7, Me.txtText8, Me.lblLabel8, Me.txtText10, Me.lblLabel10, Me.txtText11, Me.lblLabel11, Me.txtText12, Me.lblLabel12, Me.txtText13, Me.lblLabel13, Me.txtText14, Me.lblLabel14, Me.txtText15, Me.lblLabel15, Me.txtText16, Me.lblLabel16, Me.txtText17, Me.lblLabel17, Me.txtText18, Me.lblLabel18, Me.txtText19, Me.lblLabel19, Me.txtText20, Me.lblLabel20, Me.txtText21, Me.lblLabel21, Me.txtText9, Me.lblLabel9, Me.txtText0, Me.lblLabel0})
        Me.Detail.Height = 4.625!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtText1
        '
        Me.txtText1.DataField = "Field1"
        Me.txtText1.Height = 0.2083333!
        Me.txtText1.Left = 1.166667!
        Me.txtText1.Name = "txtText1"
        Me.txtText1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText1.Tag = ""
        Me.txtText1.Text = Nothing
        Me.txtText1.Top = 0.25!
        Me.txtText1.Width = 1.833333!
        '
        'lblLabel1
        '
        Me.lblLabel1.DataField = "Label1"
        Me.lblLabel1.Height = 0.2083333!
        Me.lblLabel1.HyperLink = Nothing
        Me.lblLabel1.Left = 0.0!
        Me.lblLabel1.Name = "lblLabel1"
        Me.lblLabel1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel1.Tag = ""
        Me.lblLabel1.Text = ""
        Me.lblLabel1.Top = 0.25!
        Me.lblLabel1.Width = 1.125!
        '
        'txtText2
        '
        Me.txtText2.DataField = "Field2"
        Me.txtText2.Height = 0.2083333!
        Me.txtText2.Left = 1.166667!
        Me.txtText2.Name = "txtText2"
        Me.txtText2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText2.Tag = ""
        Me.txtText2.Text = Nothing
        Me.txtText2.Top = 0.4583333!
        Me.txtText2.Width = 1.833333!
        '
        'lblLabel2
        '
        Me.lblLabel2.DataField = "Label2"
        Me.lblLabel2.Height = 0.2083333!
        Me.lblLabel2.HyperLink = Nothing
        Me.lblLabel2.Left = 0.0!
        Me.lblLabel2.Name = "lblLabel2"
        Me.lblLabel2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel2.Tag = ""
        Me.lblLabel2.Text = ""
        Me.lblLabel2.Top = 0.4583333!
        Me.lblLabel2.Width = 1.125!
        '
        'txtText3
        '
        Me.txtText3.DataField = "Field3"
        Me.txtText3.Height = 0.2083333!
        Me.txtText3.Left = 1.166667!
        Me.txtText3.Name = "txtText3"
        Me.txtText3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText3.Tag = ""
        Me.txtText3.Text = Nothing
        Me.txtText3.Top = 0.6666667!
        Me.txtText3.Width = 1.833333!
        '
        'lblLabel3
        '
        Me.lblLabel3.DataField = "Label3"
        Me.lblLabel3.Height = 0.2083333!
        Me.lblLabel3.HyperLink = Nothing
        Me.lblLabel3.Left = 0.0!
        Me.lblLabel3.Name = "lblLabel3"
        Me.lblLabel3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel3.Tag = ""
        Me.lblLabel3.Text = ""
        Me.lblLabel3.Top = 0.6666667!
        Me.lblLabel3.Width = 1.125!
        '
        'txtText4
        '
        Me.txtText4.DataField = "Field4"
        Me.txtText4.Height = 0.2083333!
        Me.txtText4.Left = 1.166667!
        Me.txtText4.Name = "txtText4"
        Me.txtText4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText4.Tag = ""
        Me.txtText4.Text = Nothing
        Me.txtText4.Top = 0.875!
        Me.txtText4.Width = 1.833333!
        '
        'lblLabel4
        '
        Me.lblLabel4.DataField = "Label4"
        Me.lblLabel4.Height = 0.2083333!
        Me.lblLabel4.HyperLink = Nothing
        Me.lblLabel4.Left = 0.0!
        Me.lblLabel4.Name = "lblLabel4"
        Me.lblLabel4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel4.Tag = ""
        Me.lblLabel4.Text = ""
        Me.lblLabel4.Top = 0.875!
        Me.lblLabel4.Width = 1.125!
        '
        'txtText5
        '
        Me.txtText5.DataField = "Field5"
        Me.txtText5.Height = 0.2083333!
        Me.txtText5.Left = 1.166667!
        Me.txtText5.Name = "txtText5"
        Me.txtText5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText5.Tag = ""
        Me.txtText5.Text = Nothing
        Me.txtText5.Top = 1.083333!
        Me.txtText5.Width = 1.833333!
        '
        'lblLabel5
        '
        Me.lblLabel5.DataField = "Label5"
        Me.lblLabel5.Height = 0.2083333!
        Me.lblLabel5.HyperLink = Nothing
        Me.lblLabel5.Left = 0.0!
        Me.lblLabel5.Name = "lblLabel5"
        Me.lblLabel5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel5.Tag = ""
        Me.lblLabel5.Text = ""
        Me.lblLabel5.Top = 1.083333!
        Me.lblLabel5.Width = 1.125!
        '
        'txtText6
        '
        Me.txtText6.DataField = "Field6"
        Me.txtText6.Height = 0.2083333!
        Me.txtText6.Left = 1.166667!
        Me.txtText6.Name = "txtText6"
        Me.txtText6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText6.Tag = ""
        Me.txtText6.Text = Nothing
        Me.txtText6.Top = 1.291667!
        Me.txtText6.Width = 1.833333!
        '
        'lblLabel6
        '
        Me.lblLabel6.DataField = "Label6"
        Me.lblLabel6.Height = 0.2083333!
        Me.lblLabel6.HyperLink = Nothing
        Me.lblLabel6.Left = 0.0!
        Me.lblLabel6.Name = "lblLabel6"
        Me.lblLabel6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel6.Tag = ""
        Me.lblLabel6.Text = ""
        Me.lblLabel6.Top = 1.291667!
        Me.lblLabel6.Width = 1.125!
        '
        'txtText7
        '
        Me.txtText7.DataField = "Field7"
        Me.txtText7.Height = 0.2083333!
        Me.txtText7.Left = 1.166667!
        Me.txtText7.Name = "txtText7"
        Me.txtText7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText7.Tag = ""
        Me.txtText7.Text = Nothing
        Me.txtText7.Top = 1.5!
        Me.txtText7.Width = 1.833333!
        '
        'lblLabel7
        '
        Me.lblLabel7.DataField = "Label7"
        Me.lblLabel7.Height = 0.2083333!
        Me.lblLabel7.HyperLink = Nothing
        Me.lblLabel7.Left = 0.0!
        Me.lblLabel7.Name = "lblLabel7"
        Me.lblLabel7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel7.Tag = ""
        Me.lblLabel7.Text = ""
        Me.lblLabel7.Top = 1.5!
        Me.lblLabel7.Width = 1.125!
        '
        'txtText8
        '
        Me.txtText8.DataField = "Field8"
        Me.txtText8.Height = 0.2083333!
        Me.txtText8.Left = 1.166667!
        Me.txtText8.Name = "txtText8"
        Me.txtText8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText8.Tag = ""
        Me.txtText8.Text = Nothing
        Me.txtText8.Top = 1.708333!
        Me.txtText8.Width = 1.833333!
        '
        'lblLabel8
        '
        Me.lblLabel8.DataField = "Label8"
        Me.lblLabel8.Height = 0.2083333!
        Me.lblLabel8.HyperLink = Nothing
        Me.lblLabel8.Left = 0.0!
        Me.lblLabel8.Name = "lblLabel8"
        Me.lblLabel8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel8.Tag = ""
        Me.lblLabel8.Text = ""
        Me.lblLabel8.Top = 1.708333!
        Me.lblLabel8.Width = 1.125!
        '
        'txtText10
        '
        Me.txtText10.DataField = "Field10"
        Me.txtText10.Height = 0.2083333!
        Me.txtText10.Left = 1.166667!
        Me.txtText10.Name = "txtText10"
        Me.txtText10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText10.Tag = ""
        Me.txtText10.Text = Nothing
        Me.txtText10.Top = 2.125!
        Me.txtText10.Width = 1.833333!
        '
        'lblLabel10
        '
        Me.lblLabel10.DataField = "Label10"
        Me.lblLabel10.Height = 0.2083333!
        Me.lblLabel10.HyperLink = Nothing
        Me.lblLabel10.Left = 0.0!
        Me.lblLabel10.Name = "lblLabel10"
        Me.lblLabel10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel10.Tag = ""
        Me.lblLabel10.Text = ""
        Me.lblLabel10.Top = 2.125!
        Me.lblLabel10.Width = 1.125!
        '
        'txtText11
        '
        Me.txtText11.DataField = "Field11"
        Me.txtText11.Height = 0.2083333!
        Me.txtText11.Left = 1.166667!
        Me.txtText11.Name = "txtText11"
        Me.txtText11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText11.Tag = ""
        Me.txtText11.Text = Nothing
        Me.txtText11.Top = 2.333333!
        Me.txtText11.Width = 1.833333!
        '
        'lblLabel11
        '
        Me.lblLabel11.DataField = "Label11"
        Me.lblLabel11.Height = 0.2083333!
        Me.lblLabel11.HyperLink = Nothing
        Me.lblLabel11.Left = 0.0!
        Me.lblLabel11.Name = "lblLabel11"
        Me.lblLabel11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel11.Tag = ""
        Me.lblLabel11.Text = ""
        Me.lblLabel11.Top = 2.333333!
        Me.lblLabel11.Width = 1.125!
        '
        'txtText12
        '
        Me.txtText12.DataField = "Field12"
        Me.txtText12.Height = 0.2083333!
        Me.txtText12.Left = 1.166667!
        Me.txtText12.Name = "txtText12"
        Me.txtText12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText12.Tag = ""
        Me.txtText12.Text = Nothing
        Me.txtText12.Top = 2.541667!
        Me.txtText12.Width = 1.833333!
        '
        'lblLabel12
        '
        Me.lblLabel12.DataField = "Label12"
        Me.lblLabel12.Height = 0.2083333!
        Me.lblLabel12.HyperLink = Nothing
        Me.lblLabel12.Left = 0.0!
        Me.lblLabel12.Name = "lblLabel12"
        Me.lblLabel12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel12.Tag = ""
        Me.lblLabel12.Text = ""
        Me.lblLabel12.Top = 2.541667!
        Me.lblLabel12.Width = 1.125!
        '
        'txtText13
        '
        Me.txtText13.DataField = "Field13"
        Me.txtText13.Height = 0.2083333!
        Me.txtText13.Left = 1.166667!
        Me.txtText13.Name = "txtText13"
        Me.txtText13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText13.Tag = ""
        Me.txtText13.Text = Nothing
        Me.txtText13.Top = 2.75!
        Me.txtText13.Width = 1.833333!
        '
        'lblLabel13
        '
        Me.lblLabel13.DataField = "Label13"
        Me.lblLabel13.Height = 0.2083333!
        Me.lblLabel13.HyperLink = Nothing
        Me.lblLabel13.Left = 0.0!
        Me.lblLabel13.Name = "lblLabel13"
        Me.lblLabel13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel13.Tag = ""
        Me.lblLabel13.Text = ""
        Me.lblLabel13.Top = 2.75!
        Me.lblLabel13.Width = 1.125!
        '
        'txtText14
        '
        Me.txtText14.DataField = "Field14"
        Me.txtText14.Height = 0.2083333!
        Me.txtText14.Left = 1.166667!
        Me.txtText14.Name = "txtText14"
        Me.txtText14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText14.Tag = ""
        Me.txtText14.Text = Nothing
        Me.txtText14.Top = 2.958333!
        Me.txtText14.Width = 1.833333!
        '
        'lblLabel14
        '
        Me.lblLabel14.DataField = "Label14"
        Me.lblLabel14.Height = 0.2083333!
        Me.lblLabel14.HyperLink = Nothing
        Me.lblLabel14.Left = 0.0!
        Me.lblLabel14.Name = "lblLabel14"
        Me.lblLabel14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel14.Tag = ""
        Me.lblLabel14.Text = ""
        Me.lblLabel14.Top = 2.958333!
        Me.lblLabel14.Width = 1.125!
        '
        'txtText15
        '
        Me.txtText15.DataField = "Field15"
        Me.txtText15.Height = 0.2083333!
        Me.txtText15.Left = 1.166667!
        Me.txtText15.Name = "txtText15"
        Me.txtText15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText15.Tag = ""
        Me.txtText15.Text = Nothing
        Me.txtText15.Top = 3.166667!
        Me.txtText15.Width = 1.833333!
        '
        'lblLabel15
        '
        Me.lblLabel15.DataField = "Label15"
        Me.lblLabel15.Height = 0.2083333!
        Me.lblLabel15.HyperLink = Nothing
        Me.lblLabel15.Left = 0.0!
        Me.lblLabel15.Name = "lblLabel15"
        Me.lblLabel15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel15.Tag = ""
        Me.lblLabel15.Text = ""
        Me.lblLabel15.Top = 3.166667!
        Me.lblLabel15.Width = 1.125!
        '
        'txtText16
        '
        Me.txtText16.DataField = "Field16"
        Me.txtText16.Height = 0.2083333!
        Me.txtText16.Left = 1.166667!
        Me.txtText16.Name = "txtText16"
        Me.txtText16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText16.Tag = ""
        Me.txtText16.Text = Nothing
        Me.txtText16.Top = 3.375!
        Me.txtText16.Width = 1.833333!
        '
        'lblLabel16
        '
        Me.lblLabel16.DataField = "Label16"
        Me.lblLabel16.Height = 0.2083333!
        Me.lblLabel16.HyperLink = Nothing
        Me.lblLabel16.Left = 0.0!
        Me.lblLabel16.Name = "lblLabel16"
        Me.lblLabel16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel16.Tag = ""
        Me.lblLabel16.Text = ""
        Me.lblLabel16.Top = 3.375!
        Me.lblLabel16.Width = 1.125!
        '
        'txtText17
        '
        Me.txtText17.DataField = "Field17"
        Me.txtText17.Height = 0.2083333!
        Me.txtText17.Left = 1.166667!
        Me.txtText17.Name = "txtText17"
        Me.txtText17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText17.Tag = ""
        Me.txtText17.Text = Nothing
        Me.txtText17.Top = 3.583333!
        Me.txtText17.Width = 1.833333!
        '
        'lblLabel17
        '
        Me.lblLabel17.DataField = "Label17"
        Me.lblLabel17.Height = 0.2083333!
        Me.lblLabel17.HyperLink = Nothing
        Me.lblLabel17.Left = 0.0!
        Me.lblLabel17.Name = "lblLabel17"
        Me.lblLabel17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel17.Tag = ""
        Me.lblLabel17.Text = ""
        Me.lblLabel17.Top = 3.583333!
        Me.lblLabel17.Width = 1.125!
        '
        'txtText18
        '
        Me.txtText18.DataField = "Field18"
        Me.txtText18.Height = 0.2083333!
        Me.txtText18.Left = 1.166667!
        Me.txtText18.Name = "txtText18"
        Me.txtText18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText18.Tag = ""
        Me.txtText18.Text = Nothing
        Me.txtText18.Top = 3.791667!
        Me.txtText18.Width = 1.833333!
        '
        'lblLabel18
        '
        Me.lblLabel18.DataField = "Label18"
        Me.lblLabel18.Height = 0.2083333!
        Me.lblLabel18.HyperLink = Nothing
        Me.lblLabel18.Left = 0.0!
        Me.lblLabel18.Name = "lblLabel18"
        Me.lblLabel18.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel18.Tag = ""
        Me.lblLabel18.Text = ""
        Me.lblLabel18.Top = 3.791667!
        Me.lblLabel18.Width = 1.125!
        '
        'txtText19
        '
        Me.txtText19.DataField = "Field19"
        Me.txtText19.Height = 0.2083333!
        Me.txtText19.Left = 1.166667!
        Me.txtText19.Name = "txtText19"
        Me.txtText19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText19.Tag = ""
        Me.txtText19.Text = Nothing
        Me.txtText19.Top = 4.0!
        Me.txtText19.Width = 1.833333!
        '
        'lblLabel19
        '
        Me.lblLabel19.DataField = "Label19"
        Me.lblLabel19.Height = 0.2083333!
        Me.lblLabel19.HyperLink = Nothing
        Me.lblLabel19.Left = 0.0!
        Me.lblLabel19.Name = "lblLabel19"
        Me.lblLabel19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel19.Tag = ""
        Me.lblLabel19.Text = ""
        Me.lblLabel19.Top = 4.0!
        Me.lblLabel19.Width = 1.125!
        '
        'txtText20
        '
        Me.txtText20.DataField = "Field20"
        Me.txtText20.Height = 0.2083333!
        Me.txtText20.Left = 1.166667!
        Me.txtText20.Name = "txtText20"
        Me.txtText20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText20.Tag = ""
        Me.txtText20.Text = Nothing
        Me.txtText20.Top = 4.208333!
        Me.txtText20.Width = 1.833333!
        '
        'lblLabel20
        '
        Me.lblLabel20.DataField = "Label20"
        Me.lblLabel20.Height = 0.2083333!
        Me.lblLabel20.HyperLink = Nothing
        Me.lblLabel20.Left = 0.0!
        Me.lblLabel20.Name = "lblLabel20"
        Me.lblLabel20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel20.Tag = ""
        Me.lblLabel20.Text = ""
        Me.lblLabel20.Top = 4.208333!
        Me.lblLabel20.Width = 1.125!
        '
        'txtText21
        '
        Me.txtText21.DataField = "Field21"
        Me.txtText21.Height = 0.2083333!
        Me.txtText21.Left = 1.166667!
        Me.txtText21.Name = "txtText21"
        Me.txtText21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText21.Tag = ""
        Me.txtText21.Text = Nothing
        Me.txtText21.Top = 4.416667!
        Me.txtText21.Width = 1.833333!
        '
        'lblLabel21
        '
        Me.lblLabel21.DataField = "Label21"
        Me.lblLabel21.Height = 0.2083333!
        Me.lblLabel21.HyperLink = Nothing
        Me.lblLabel21.Left = 0.0!
        Me.lblLabel21.Name = "lblLabel21"
        Me.lblLabel21.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel21.Tag = ""
        Me.lblLabel21.Text = ""
        Me.lblLabel21.Top = 4.416667!
        Me.lblLabel21.Width = 1.125!
        '
        'txtText9
        '
        Me.txtText9.DataField = "Field9"
        Me.txtText9.Height = 0.2083333!
        Me.txtText9.Left = 1.166667!
        Me.txtText9.Name = "txtText9"
        Me.txtText9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText9.Tag = ""
        Me.txtText9.Text = Nothing
        Me.txtText9.Top = 1.916667!
        Me.txtText9.Width = 1.833333!
        '
        'lblLabel9
        '
        Me.lblLabel9.DataField = "Label9"
        Me.lblLabel9.Height = 0.2083333!
        Me.lblLabel9.HyperLink = Nothing
        Me.lblLabel9.Left = 0.0!
        Me.lblLabel9.Name = "lblLabel9"
        Me.lblLabel9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel9.Tag = ""
        Me.lblLabel9.Text = ""
        Me.lblLabel9.Top = 1.916667!
        Me.lblLabel9.Width = 1.125!
        '
        'txtText0
        '
        Me.txtText0.DataField = "Field0"
        Me.txtText0.Height = 0.2083333!
        Me.txtText0.Left = 1.166667!
        Me.txtText0.Name = "txtText0"
        Me.txtText0.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtText0.Tag = ""
        Me.txtText0.Text = Nothing
        Me.txtText0.Top = 0.04166667!
        Me.txtText0.Width = 1.833333!
        '
        'lblLabel0
        '
        Me.lblLabel0.DataField = "Label0"
        Me.lblLabel0.Height = 0.2083333!
        Me.lblLabel0.HyperLink = Nothing
        Me.lblLabel0.Left = 0.0!
        Me.lblLabel0.Name = "lblLabel0"
        Me.lblLabel0.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblLabel0.Tag = ""
        Me.lblLabel0.Text = ""
        Me.lblLabel0.Top = 0.042!
        Me.lblLabel0.Width = 1.125!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'PreVoucherErrorReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptPreVoucherError]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
    "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtText0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLabel0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtText1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblLabel9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtText0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line81 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblLabel0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
