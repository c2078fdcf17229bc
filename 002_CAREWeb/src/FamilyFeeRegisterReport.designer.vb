<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FamilyFeeRegisterReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'Report overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Active Reports Designer.
    'Do not modify with the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeeRegisterReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.lblFamilyName = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPaymentStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPaymentStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPaymentRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text65 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text70 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text108 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text109 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Line50 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Text44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.FamilyHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        CType(Me.lblFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblFamilyName, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.lblTitle, Me.Line2, Me.Line1, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.Line4, Me.Label18, Me.TextBox7})
        Me.PageHeader.Height = 1.614917!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblFamilyName
        '
        Me.lblFamilyName.Height = 0.1666667!
        Me.lblFamilyName.HyperLink = Nothing
        Me.lblFamilyName.Left = 0.5!
        Me.lblFamilyName.Name = "lblFamilyName"
        Me.lblFamilyName.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.lblFamilyName.Tag = "DetachedLabel"
        Me.lblFamilyName.Text = "Name"
        Me.lblFamilyName.Top = 1.343667!
        Me.lblFamilyName.Width = 1.958333!
        '
        'Label1
        '
        Me.Label1.Height = 0.1667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "ID"
        Me.Label1.Top = 1.3437!
        Me.Label1.Width = 0.45!
        '
        'Label2
        '
        Me.Label2.Height = 0.1667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.5!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "ID"
        Me.Label2.Top = 1.3437!
        Me.Label2.Width = 0.4583!
        '
        'Label3
        '
        Me.Label3.Height = 0.1667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.5!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Child"
        Me.Label3.Top = 1.177!
        Me.Label3.Width = 2.4583!
        '
        'Label4
        '
        Me.Label4.Height = 0.1667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = "Family"
        Me.Label4.Top = 1.177!
        Me.Label4.Width = 2.4583!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label5.Tag = "DetachedLabel"
        Me.Label5.Text = "Name"
        Me.Label5.Top = 1.3437!
        Me.Label5.Width = 1.9583!
        '
        'Label6
        '
        Me.Label6.Height = 0.3333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 9.25!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label6.Tag = "DetachedLabel"
        Me.Label6.Text = vbCrLf & "Total"
        Me.Label6.Top = 1.177!
        Me.Label6.Width = 0.75!
        '
        'Label7
        '
        Me.Label7.Height = 0.3333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 8.625!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label7.Tag = "DetachedLabel"
        Me.Label7.Text = vbCrLf & "Rate"
        Me.Label7.Top = 1.177!
        Me.Label7.Width = 0.5417!
        '
        'Label8
        '
        Me.Label8.Height = 0.3333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 7.0833!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label8.Tag = "DetachedLabel"
        Me.Label8.Text = vbCrLf & "Units"
        Me.Label8.Top = 1.177!
        Me.Label8.Width = 1.5!
        '
        'Label9
        '
        Me.Label9.Height = 0.3333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 6.375!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label9.Tag = "DetachedLabel"
        Me.Label9.Text = "Stop " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date"
        Me.Label9.Top = 1.177!
        Me.Label9.Width = 0.6667!
        '
        'Label10
        '
        Me.Label10.Height = 0.3333!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.6667!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label10.Tag = "DetachedLabel"
        Me.Label10.Text = "Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date"
        Me.Label10.Top = 1.177!
        Me.Label10.Width = 0.6667!
        '
        'Label11
        '
        Me.Label11.Height = 0.3333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label11.Tag = "DetachedLabel"
        Me.Label11.Text = "Funding Source"
        Me.Label11.Top = 1.177!
        Me.Label11.Width = 0.625!
        '
        'Label12
        '
        Me.Label12.Height = 0.1667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label12.Tag = "DetachedLabel"
        Me.Label12.Text = "Specialist:"
        Me.Label12.Top = 0.9063!
        Me.Label12.Width = 0.7917!
        '
        'Label13
        '
        Me.Label13.Height = 0.1667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label13.Tag = "DetachedLabel"
        Me.Label13.Text = "Division:"
        Me.Label13.Top = 0.698!
        Me.Label13.Width = 0.7917!
        '
        'Label14
        '
        Me.Label14.Height = 0.1667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label14.Tag = "DetachedLabel"
        Me.Label14.Text = "Start Date:"
        Me.Label14.Top = 0.698!
        Me.Label14.Width = 0.75!
        '
        'Label15
        '
        Me.Label15.Height = 0.1667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.0!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label15.Tag = "DetachedLabel"
        Me.Label15.Text = "Stop Date:"
        Me.Label15.Top = 0.9063!
        Me.Label15.Width = 0.75!
        '
        'Label16
        '
        Me.Label16.Height = 0.1979!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 5.375!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label16.Tag = "DetachedLabel"
        Me.Label16.Text = "Provider:"
        Me.Label16.Top = 0.698!
        Me.Label16.Width = 0.5625!
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.3541667!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 20" & _
            "pt; font-style: italic; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Family Fee Register"
        Me.lblTitle.Top = 0.0!
        Me.lblTitle.Width = 4.291667!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.115!
        Me.Line2.Width = 10.0!
        Me.Line2.X1 = 10.0!
        Me.Line2.X2 = 0.0!
        Me.Line2.Y1 = 1.115!
        Me.Line2.Y2 = 1.115!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.458!
        Me.Line1.Width = 10.0!
        Me.Line1.X1 = 10.0!
        Me.Line1.X2 = 0.0!
        Me.Line1.Y1 = 0.458!
        Me.Line1.Y2 = 0.458!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "CriteriaDivision"
        Me.TextBox1.Height = 0.1667!
        Me.TextBox1.Left = 0.7917!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "=[Forms]![frmFamilyFeeQueue]![cmbDivision].[Column](1)"
        Me.TextBox1.Top = 0.698!
        Me.TextBox1.Width = 1.9583!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "SpecialistName"
        Me.TextBox2.Height = 0.1667!
        Me.TextBox2.Left = 0.7917!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "SpecialistName"
        Me.TextBox2.Top = 0.9063!
        Me.TextBox2.Width = 1.9583!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ProviderName"
        Me.TextBox3.Height = 0.1667!
        Me.TextBox3.Left = 6.1667!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "ProviderName"
        Me.TextBox3.Top = 0.698!
        Me.TextBox3.Width = 1.9583!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "CriteriaStartDate"
        Me.TextBox4.Height = 0.1667!
        Me.TextBox4.Left = 3.75!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "=[Forms]![frmFamilyFeeQueue]![txtStartDate]"
        Me.TextBox4.Top = 0.698!
        Me.TextBox4.Width = 1.375!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "CriteriaStopDate"
        Me.TextBox5.Height = 0.1667!
        Me.TextBox5.Left = 3.75!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "=[Forms]![frmFamilyFeeQueue]![txtStopDate]"
        Me.TextBox5.Top = 0.9063!
        Me.TextBox5.Width = 1.375!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.583!
        Me.Line4.Width = 10.0!
        Me.Line4.X1 = 10.0!
        Me.Line4.X2 = 0.0!
        Me.Line4.Y1 = 1.583!
        Me.Line4.Y2 = 1.583!
        '
        'Label18
        '
        Me.Label18.Height = 0.1667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label18.Tag = "DetachedLabel"
        Me.Label18.Text = "Invoice Date:"
        Me.Label18.Top = 0.5!
        Me.Label18.Width = 0.844!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "InvoiceDate"
        Me.TextBox7.Height = 0.1667!
        Me.TextBox7.Left = 0.7920001!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "=[Forms]![frmFamilyFeeQueue]![txtStartDate]"
        Me.TextBox7.Top = 0.5!
        Me.TextBox7.Width = 1.375!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyID, Me.txtPaymentStartDate, Me.txtPaymentStopDate, Me.txtPaymentRateType, Me.txtChildName, Me.txtParentName, Me.Text65, Me.Text70, Me.txtChildID, Me.Text108, Me.Text109})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 0.0413332!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.042!
        Me.txtFamilyID.Width = 0.4583333!
        '
        'txtPaymentStartDate
        '
        Me.txtPaymentStartDate.DataField = "StartDate"
        Me.txtPaymentStartDate.Height = 0.1666667!
        Me.txtPaymentStartDate.Left = 5.708!
        Me.txtPaymentStartDate.Name = "txtPaymentStartDate"
        Me.txtPaymentStartDate.OutputFormat = resources.GetString("txtPaymentStartDate.OutputFormat")
        Me.txtPaymentStartDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtPaymentStartDate.Tag = "Source=StartDate"
        Me.txtPaymentStartDate.Text = "StartDate"
        Me.txtPaymentStartDate.Top = 0.042!
        Me.txtPaymentStartDate.Width = 0.6666667!
        '
        'txtPaymentStopDate
        '
        Me.txtPaymentStopDate.DataField = "StopDate"
        Me.txtPaymentStopDate.Height = 0.1666667!
        Me.txtPaymentStopDate.Left = 6.375!
        Me.txtPaymentStopDate.Name = "txtPaymentStopDate"
        Me.txtPaymentStopDate.OutputFormat = resources.GetString("txtPaymentStopDate.OutputFormat")
        Me.txtPaymentStopDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtPaymentStopDate.Tag = "Source=StopDate"
        Me.txtPaymentStopDate.Text = "StopDate"
        Me.txtPaymentStopDate.Top = 0.04166667!
        Me.txtPaymentStopDate.Width = 0.6666667!
        '
        'txtPaymentRateType
        '
        Me.txtPaymentRateType.DataField = "PaymentRateType"
        Me.txtPaymentRateType.Height = 0.1666667!
        Me.txtPaymentRateType.Left = 7.541667!
        Me.txtPaymentRateType.Name = "txtPaymentRateType"
        Me.txtPaymentRateType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtPaymentRateType.Tag = "Source=Units"
        Me.txtPaymentRateType.Text = "=[PaymentType] & [RateType]"
        Me.txtPaymentRateType.Top = 0.04166667!
        Me.txtPaymentRateType.Width = 1.041667!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 3.041333!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = "Source=ChildName"
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.042!
        Me.txtChildName.Width = 1.958333!
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "FamilyName"
        Me.txtParentName.Height = 0.1666667!
        Me.txtParentName.Left = 0.5413332!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtParentName.Tag = "Source=ParentName"
        Me.txtParentName.Text = "FamilyName"
        Me.txtParentName.Top = 0.042!
        Me.txtParentName.Width = 1.958333!
        '
        'Text65
        '
        Me.Text65.DataField = "Rate"
        Me.Text65.Height = 0.1666667!
        Me.Text65.Left = 8.625!
        Me.Text65.Name = "Text65"
        Me.Text65.OutputFormat = resources.GetString("Text65.OutputFormat")
        Me.Text65.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
        Me.Text65.Tag = "Source=Units"
        Me.Text65.Text = "Rate"
        Me.Text65.Top = 0.04166667!
        Me.Text65.Width = 0.5416667!
        '
        'Text70
        '
        Me.Text70.DataField = "Total"
        Me.Text70.Height = 0.1666667!
        Me.Text70.Left = 9.25!
        Me.Text70.Name = "Text70"
        Me.Text70.OutputFormat = resources.GetString("Text70.OutputFormat")
        Me.Text70.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
        Me.Text70.Tag = "Source=Units"
        Me.Text70.Text = "Total"
        Me.Text70.Top = 0.04166667!
        Me.Text70.Width = 0.75!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 2.541333!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.042!
        Me.txtChildID.Width = 0.4583333!
        '
        'Text108
        '
        Me.Text108.DataField = "ProgramCode"
        Me.Text108.Height = 0.1666667!
        Me.Text108.Left = 5.041333!
        Me.Text108.Name = "Text108"
        Me.Text108.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Text108.Tag = "Source=ChildName"
        Me.Text108.Text = "ProgramCode"
        Me.Text108.Top = 0.042!
        Me.Text108.Width = 0.625!
        '
        'Text109
        '
        Me.Text109.DataField = "Units"
        Me.Text109.Height = 0.1666667!
        Me.Text109.Left = 7.083333!
        Me.Text109.Name = "Text109"
        Me.Text109.OutputFormat = resources.GetString("Text109.OutputFormat")
        Me.Text109.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
        Me.Text109.Tag = "Source=Units"
        Me.Text109.Text = "Units"
        Me.Text109.Top = 0.04166667!
        Me.Text109.Width = 0.4166667!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Line5, Me.Label19})
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 4.768372E-07!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
            "nt-weight: normal"
        Me.ReportInfo1.Top = 0.05!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.875!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
            "nt-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.05!
        Me.ReportInfo2.Width = 3.125!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.0!
        Me.Line5.LineColor = System.Drawing.Color.Silver
        Me.Line5.LineWeight = 2.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.0417!
        Me.Line5.Width = 10.0!
        Me.Line5.X1 = 10.0!
        Me.Line5.X2 = 0!
        Me.Line5.Y1 = 0.0417!
        Me.Line5.Y2 = 0.0417!
        '
        'Label19
        '
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 4.621708!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" & _
            "nt-weight: normal; text-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "CARE"
        Me.Label19.Top = 0.04166666!
        Me.Label19.Width = 0.7565833!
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
        Me.ReportFooter.Height = 0.3333333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Line50
        '
        Me.Line50.Height = 0!
        Me.Line50.Left = 8.25!
        Me.Line50.LineWeight = 1.0!
        Me.Line50.Name = "Line50"
        Me.Line50.Tag = ""
        Me.Line50.Top = 0.125!
        Me.Line50.Width = 1.75!
        Me.Line50.X1 = 8.25!
        Me.Line50.X2 = 10.0!
        Me.Line50.Y1 = 0.125!
        Me.Line50.Y2 = 0.125!
        '
        'Text44
        '
        Me.Text44.DataField = "Total"
        Me.Text44.Height = 0.1666667!
        Me.Text44.Left = 9.083333!
        Me.Text44.Name = "Text44"
        Me.Text44.OutputFormat = resources.GetString("Text44.OutputFormat")
        Me.Text44.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Text44.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text44.Tag = "Source=GFT"
        Me.Text44.Text = "=Sum(IIf(IsNull([Total]),0,[Total]))"
        Me.Text44.Top = 0.1666667!
        Me.Text44.Width = 0.9166667!
        '
        'Label45
        '
        Me.Label45.Height = 0.1666667!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 8.25!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-weight: n" & _
            "ormal; text-align: right"
        Me.Label45.Tag = ""
        Me.Label45.Text = "Grand Total:"
        Me.Label45.Top = 0.1666667!
        Me.Label45.Width = 0.7916667!
        '
        'FamilyHeader
        '
        Me.FamilyHeader.DataField = "FamilyID"
        Me.FamilyHeader.Height = 0.0!
        Me.FamilyHeader.Name = "FamilyHeader"
        Me.FamilyHeader.Visible = False
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.CanGrow = False
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label17, Me.TextBox6, Me.Line3})
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'Label17
        '
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 8.25!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-weight: n" & _
            "ormal; text-align: right"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Family Total:"
        Me.Label17.Top = 0.0417!
        Me.Label17.Width = 0.7916667!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "Total"
        Me.TextBox6.Height = 0.1667!
        Me.TextBox6.Left = 9.0833!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
        Me.TextBox6.SummaryGroup = "FamilyHeader"
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "=Sum(IIf(IsNull([Total]),0,[Total]))"
        Me.TextBox6.Top = 0.0417!
        Me.TextBox6.Width = 0.9167!
        '
        'Line3
        '
        Me.Line3.Height = 0.0002999976!
        Me.Line3.Left = 8.25!
        Me.Line3.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0417!
        Me.Line3.Width = 1.75!
        Me.Line3.X1 = 10.0!
        Me.Line3.X2 = 8.25!
        Me.Line3.Y1 = 0.0417!
        Me.Line3.Y2 = 0.042!
        '
        'FamilyFeeRegisterReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport2" & _
            "000(FamilyFeeSummary).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeeSummary]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.FamilyHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" & _
                    "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPaymentStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPaymentStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPaymentRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text65 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text70 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text108 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text109 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line50 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblFamilyName As GrapeCity.ActiveReports.SectionReportModel.Label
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
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents FamilyHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
