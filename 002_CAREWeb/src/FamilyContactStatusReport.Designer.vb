<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FamilyContactStatusReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyContactStatusReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtContactDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtReferralDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDaysToContactAfterReferral = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtIntakeDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDaysToIntakeAfterContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Box117 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text116 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label116 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text117 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box80 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text81 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box82 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text83 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupByHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupByFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PrimaryParentNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PrimaryParentNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferralDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaysToContactAfterReferral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIntakeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaysToIntakeAfterContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20})
        Me.PageHeader.Height = 0.53125!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4166667!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.04166667!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: normal; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Family Contact Status Report"
        Me.lblTitle.Top = 0.04166667!
        Me.lblTitle.Width = 4.0!
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 0.04166667!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.4895833!
        Me.Line19.Width = 7.78125!
        Me.Line19.X1 = 0.04166667!
        Me.Line19.X2 = 7.822917!
        Me.Line19.Y1 = 0.4895833!
        Me.Line19.Y2 = 0.4895833!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.04166667!
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.53125!
        Me.Line20.Width = 7.78125!
        Me.Line20.X1 = 0.04166667!
        Me.Line20.X2 = 7.822917!
        Me.Line20.Y1 = 0.53125!
        Me.Line20.Y2 = 0.53125!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtContactDate, Me.txtReferralDate, Me.txtPrimaryParentName, Me.txtDaysToContactAfterReferral, Me.txtIntakeDate, Me.txtDaysToIntakeAfterContact, Me.CheckBox1, Me.CheckBox2})
        Me.Detail.Height = 0.2083!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtContactDate
        '
        Me.txtContactDate.CanGrow = False
        Me.txtContactDate.DataField = "ContactDate"
        Me.txtContactDate.Height = 0.1875!
        Me.txtContactDate.Left = 2.958333!
        Me.txtContactDate.Name = "txtContactDate"
        Me.txtContactDate.OutputFormat = resources.GetString("txtContactDate.OutputFormat")
        Me.txtContactDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "9pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.txtContactDate.Tag = ""
        Me.txtContactDate.Text = "ContactDate"
        Me.txtContactDate.Top = 0.0!
        Me.txtContactDate.Width = 0.8958333!
        '
        'txtReferralDate
        '
        Me.txtReferralDate.CanGrow = False
        Me.txtReferralDate.DataField = "ReferralDate"
        Me.txtReferralDate.Height = 0.1875!
        Me.txtReferralDate.Left = 2.166667!
        Me.txtReferralDate.Name = "txtReferralDate"
        Me.txtReferralDate.OutputFormat = resources.GetString("txtReferralDate.OutputFormat")
        Me.txtReferralDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "9pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.txtReferralDate.Tag = ""
        Me.txtReferralDate.Text = "ReferralDate"
        Me.txtReferralDate.Top = 0.0!
        Me.txtReferralDate.Width = 0.75!
        '
        'txtPrimaryParentName
        '
        Me.txtPrimaryParentName.CanGrow = False
        Me.txtPrimaryParentName.DataField = "PrimaryParentName"
        Me.txtPrimaryParentName.Height = 0.1875!
        Me.txtPrimaryParentName.Left = 0.4583333!
        Me.txtPrimaryParentName.Name = "txtPrimaryParentName"
        Me.txtPrimaryParentName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "9pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtPrimaryParentName.Tag = ""
        Me.txtPrimaryParentName.Text = "PrimaryParentName"
        Me.txtPrimaryParentName.Top = 0.0!
        Me.txtPrimaryParentName.Width = 1.708333!
        '
        'txtDaysToContactAfterReferral
        '
        Me.txtDaysToContactAfterReferral.CanGrow = False
        Me.txtDaysToContactAfterReferral.DataField = "NoDaysContactAfterReferral"
        Me.txtDaysToContactAfterReferral.Height = 0.1875!
        Me.txtDaysToContactAfterReferral.Left = 3.84375!
        Me.txtDaysToContactAfterReferral.Name = "txtDaysToContactAfterReferral"
        Me.txtDaysToContactAfterReferral.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "9pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.txtDaysToContactAfterReferral.Tag = ""
        Me.txtDaysToContactAfterReferral.Text = "NoDaysContactAfterReferral"
        Me.txtDaysToContactAfterReferral.Top = 0.0!
        Me.txtDaysToContactAfterReferral.Width = 1.030556!
        '
        'txtIntakeDate
        '
        Me.txtIntakeDate.CanGrow = False
        Me.txtIntakeDate.DataField = "IntakeDate"
        Me.txtIntakeDate.Height = 0.1875!
        Me.txtIntakeDate.Left = 4.875!
        Me.txtIntakeDate.Name = "txtIntakeDate"
        Me.txtIntakeDate.OutputFormat = resources.GetString("txtIntakeDate.OutputFormat")
        Me.txtIntakeDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "9pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.txtIntakeDate.Tag = ""
        Me.txtIntakeDate.Text = "IntakeDate"
        Me.txtIntakeDate.Top = 0.0!
        Me.txtIntakeDate.Width = 0.7916667!
        '
        'txtDaysToIntakeAfterContact
        '
        Me.txtDaysToIntakeAfterContact.CanGrow = False
        Me.txtDaysToIntakeAfterContact.DataField = "NoDaysIntakeAfterContact"
        Me.txtDaysToIntakeAfterContact.Height = 0.1875!
        Me.txtDaysToIntakeAfterContact.Left = 5.665972!
        Me.txtDaysToIntakeAfterContact.Name = "txtDaysToIntakeAfterContact"
        Me.txtDaysToIntakeAfterContact.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "9pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.txtDaysToIntakeAfterContact.Tag = ""
        Me.txtDaysToIntakeAfterContact.Text = "NoDaysIntakeAfterContact"
        Me.txtDaysToIntakeAfterContact.Top = 0.0!
        Me.txtDaysToIntakeAfterContact.Width = 0.9895833!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "ContactPending"
        Me.CheckBox1.Height = 0.1979167!
        Me.CheckBox1.Left = 6.875!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = -7.450581E-09!
        Me.CheckBox1.Width = 0.1980004!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "IntakePending"
        Me.CheckBox2.Height = 0.1979167!
        Me.CheckBox2.Left = 7.458!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 0.0!
        Me.CheckBox2.Width = 0.1980004!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label15})
        Me.PageFooter.Height = 0.367!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.04166667!
        Me.Line32.Width = 7.822917!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 7.822917!
        Me.Line32.Y1 = 0.04166667!
        Me.Line32.Y2 = 0.04166667!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.1667!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.698!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.167!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box117, Me.Label1, Me.Text116, Me.Label116, Me.Text117, Me.Label118})
        Me.ReportHeader.Height = 0.5625!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Box117
        '
        Me.Box117.BackColor = System.Drawing.Color.White
        Me.Box117.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box117.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box117.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box117.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box117.Height = 0.5!
        Me.Box117.Left = 0.0!
        Me.Box117.Name = "Box117"
        Me.Box117.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box117.Tag = ""
        Me.Box117.Top = 0.0!
        Me.Box117.Width = 5.333333!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.1666667!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-we" &
    "ight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Date Range"
        Me.Label1.Top = 0.04166667!
        Me.Label1.Width = 0.96!
        '
        'Text116
        '
        Me.Text116.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text116.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text116.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text116.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text116.DataField = "ReferralDateFrom"
        Me.Text116.Height = 0.1666667!
        Me.Text116.Left = 1.166667!
        Me.Text116.Name = "Text116"
        Me.Text116.OutputFormat = resources.GetString("Text116.OutputFormat")
        Me.Text116.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: left"
        Me.Text116.Tag = "SourceCriteria=ChildID;DataType=19"
        Me.Text116.Text = "=[Forms]![frptFamilyContactStatus]![txtReferralDateFrom]"
        Me.Text116.Top = 0.2916667!
        Me.Text116.Width = 1.457639!
        '
        'Label116
        '
        Me.Label116.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label116.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label116.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label116.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label116.Height = 0.1666667!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 0.1666667!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: left"
        Me.Label116.Tag = ""
        Me.Label116.Text = "Start Date:"
        Me.Label116.Top = 0.2916667!
        Me.Label116.Width = 0.9583333!
        '
        'Text117
        '
        Me.Text117.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text117.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text117.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text117.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text117.DataField = "ReferralDateTo"
        Me.Text117.Height = 0.1666667!
        Me.Text117.Left = 3.666667!
        Me.Text117.Name = "Text117"
        Me.Text117.OutputFormat = resources.GetString("Text117.OutputFormat")
        Me.Text117.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: left"
        Me.Text117.Tag = "SourceCriteria=ChildID;DataType=19"
        Me.Text117.Text = "=[Forms]![frptFamilyContactStatus]![txtReferralDateTo]"
        Me.Text117.Top = 0.2916667!
        Me.Text117.Width = 1.457639!
        '
        'Label118
        '
        Me.Label118.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Height = 0.1666667!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 2.666667!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: left"
        Me.Label118.Tag = ""
        Me.Label118.Text = "Stop Date:"
        Me.Label118.Top = 0.2916667!
        Me.Label118.Width = 0.9583333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label79, Me.Box80, Me.Text81, Me.Box82, Me.Text83})
        Me.ReportFooter.Height = 0.2916667!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label79
        '
        Me.Label79.Height = 0.1979167!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 5.708333!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label79.Tag = "DetachedLabel"
        Me.Label79.Text = "Grand Total:"
        Me.Label79.Top = 0.04166667!
        Me.Label79.Width = 0.8333333!
        '
        'Box80
        '
        Me.Box80.BackColor = System.Drawing.Color.Black
        Me.Box80.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box80.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box80.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box80.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box80.Height = 0.1666667!
        Me.Box80.Left = 6.697917!
        Me.Box80.Name = "Box80"
        Me.Box80.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box80.Tag = ""
        Me.Box80.Top = 0.07291666!
        Me.Box80.Width = 0.5!
        '
        'Text81
        '
        Me.Text81.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text81.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text81.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text81.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text81.DataField = "ContactPending"
        Me.Text81.Height = 0.1666667!
        Me.Text81.Left = 6.65625!
        Me.Text81.Name = "Text81"
        Me.Text81.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text81.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text81.Tag = ""
        Me.Text81.Text = "=Sum([ContactPending])"
        Me.Text81.Top = 0.03125!
        Me.Text81.Width = 0.5!
        '
        'Box82
        '
        Me.Box82.BackColor = System.Drawing.Color.Black
        Me.Box82.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box82.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box82.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box82.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box82.Height = 0.1666667!
        Me.Box82.Left = 7.291667!
        Me.Box82.Name = "Box82"
        Me.Box82.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box82.Tag = ""
        Me.Box82.Top = 0.07291666!
        Me.Box82.Width = 0.5!
        '
        'Text83
        '
        Me.Text83.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text83.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text83.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text83.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text83.DataField = "IntakePending"
        Me.Text83.Height = 0.1666667!
        Me.Text83.Left = 7.25!
        Me.Text83.Name = "Text83"
        Me.Text83.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text83.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text83.Tag = ""
        Me.Text83.Text = "=Sum([IntakePending])"
        Me.Text83.Top = 0.03125!
        Me.Text83.Width = 0.5!
        '
        'GroupByHeader
        '
        Me.GroupByHeader.CanGrow = False
        Me.GroupByHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.TextBox1})
        Me.GroupByHeader.DataField = "GroupBy"
        Me.GroupByHeader.Height = 0.3333!
        Me.GroupByHeader.KeepTogether = True
        Me.GroupByHeader.Name = "GroupByHeader"
        '
        'Label2
        '
        Me.Label2.DataField = "GroupByName"
        Me.Label2.Height = 0.2083!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.1354!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "Group By:"
        Me.Label2.Top = 0.0625!
        Me.Label2.Width = 0.8646!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "SortBy"
        Me.TextBox1.Height = 0.2083!
        Me.TextBox1.Left = 1.0417!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: justify; white-space: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "SortBy"
        Me.TextBox1.Top = 0.0625!
        Me.TextBox1.Width = 2.5833!
        '
        'GroupByFooter
        '
        Me.GroupByFooter.CanGrow = False
        Me.GroupByFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.Label3, Me.TextBox2, Me.Shape2, Me.TextBox3})
        Me.GroupByFooter.Height = 0.2917!
        Me.GroupByFooter.KeepTogether = True
        Me.GroupByFooter.Name = "GroupByFooter"
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.1667!
        Me.Shape1.Left = 6.6979!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.0833!
        Me.Shape1.Width = 0.5!
        '
        'Label3
        '
        Me.Label3.Height = 0.1979!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.7083!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Subtotal:"
        Me.Label3.Top = 0.0417!
        Me.Label3.Width = 0.8333!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DataField = "ContactPending"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 6.6563!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox2.SummaryGroup = "GroupByHeader"
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "=Sum([ContactPending])"
        Me.TextBox2.Top = 0.0417!
        Me.TextBox2.Width = 0.5!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.1667!
        Me.Shape2.Left = 7.2917!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 0.0833!
        Me.Shape2.Width = 0.5!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.DataField = "IntakePending"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 7.25!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox3.SummaryGroup = "GroupByHeader"
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "=Sum([IntakePending])"
        Me.TextBox3.Top = 0.0417!
        Me.TextBox3.Width = 0.5!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.CanGrow = False
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Line1})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 0.375!
        Me.FamilyIDHeader.KeepTogether = True
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label4
        '
        Me.Label4.DataField = "FamilyName"
        Me.Label4.Height = 0.1875!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.4583!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = "Family Name"
        Me.Label4.Top = 0.1458!
        Me.Label4.Width = 1.0521!
        '
        'Label5
        '
        Me.Label5.Height = 0.1979!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.1667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label5.Tag = "DetachedLabel"
        Me.Label5.Text = "Referral Date"
        Me.Label5.Top = 0.1354!
        Me.Label5.Width = 0.7917!
        '
        'Label6
        '
        Me.Label6.Height = 0.1875!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.0208!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label6.Tag = "DetachedLabel"
        Me.Label6.Text = "Contact Date"
        Me.Label6.Top = 0.1458!
        Me.Label6.Width = 0.7917!
        '
        'Label7
        '
        Me.Label7.Height = 0.3229!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.8438!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label7.Tag = "DetachedLabel"
        Me.Label7.Text = "# Days to Contact after Referral"
        Me.Label7.Top = 0.0104!
        Me.Label7.Width = 1.0313!
        '
        'Label8
        '
        Me.Label8.Height = 0.1875!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.9375!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label8.Tag = "DetachedLabel"
        Me.Label8.Text = "Intake Date"
        Me.Label8.Top = 0.1458!
        Me.Label8.Width = 0.7292!
        '
        'Label9
        '
        Me.Label9.Height = 0.3333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.6667!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label9.Tag = "DetachedLabel"
        Me.Label9.Text = "# Days to Intake after Contact"
        Me.Label9.Top = 0.0!
        Me.Label9.Width = 0.9896!
        '
        'Label10
        '
        Me.Label10.Height = 0.3333!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.2396!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label10.Tag = "DetachedLabel"
        Me.Label10.Text = "Intake Pending"
        Me.Label10.Top = 0.0!
        Me.Label10.Width = 0.5938!
        '
        'Label11
        '
        Me.Label11.Height = 0.3333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.6563!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label11.Tag = "DetachedLabel"
        Me.Label11.Text = "Contact Pending"
        Me.Label11.Top = 0.0!
        Me.Label11.Width = 0.5938!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.4375!
        Me.Line1.LineColor = System.Drawing.Color.Navy
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.3542!
        Me.Line1.Width = 7.385417!
        Me.Line1.X1 = 0.4375!
        Me.Line1.X2 = 7.822917!
        Me.Line1.Y1 = 0.3542!
        Me.Line1.Y2 = 0.3542!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Height = 0.0!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        Me.FamilyIDFooter.Visible = False
        '
        'SortByHeader
        '
        Me.SortByHeader.DataField = "SortBy"
        Me.SortByHeader.Height = 0.0!
        Me.SortByHeader.Name = "SortByHeader"
        '
        'SortByFooter
        '
        Me.SortByFooter.Height = 0.0!
        Me.SortByFooter.Name = "SortByFooter"
        '
        'PrimaryParentNameHeader
        '
        Me.PrimaryParentNameHeader.DataField = "PrimaryParentName"
        Me.PrimaryParentNameHeader.Height = 0.0!
        Me.PrimaryParentNameHeader.Name = "PrimaryParentNameHeader"
        '
        'PrimaryParentNameFooter
        '
        Me.PrimaryParentNameFooter.Height = 0.0!
        Me.PrimaryParentNameFooter.Name = "PrimaryParentNameFooter"
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.271!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.179!
        Me.Label15.Width = 1.3021!
        '
        'FamilyContactStatusReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyContactStatus]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.3!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.8438!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SortByHeader)
        Me.Sections.Add(Me.GroupByHeader)
        Me.Sections.Add(Me.PrimaryParentNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PrimaryParentNameFooter)
        Me.Sections.Add(Me.GroupByFooter)
        Me.Sections.Add(Me.SortByFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferralDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaysToContactAfterReferral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIntakeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaysToIntakeAfterContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtContactDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtReferralDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPrimaryParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDaysToContactAfterReferral As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtIntakeDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDaysToIntakeAfterContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Box117 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text116 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label116 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text117 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label118 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box80 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Text81 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Box82 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Text83 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents GroupByHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupByFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents SortByHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PrimaryParentNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PrimaryParentNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
