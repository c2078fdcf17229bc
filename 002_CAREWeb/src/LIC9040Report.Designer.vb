<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class LIC9040Report
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LIC9040Report))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ProviderHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label605 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ProviderFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ChildFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader_Main = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.01041667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.txtStopDate, Me.txtStartDate, Me.txtPhoneNumber, Me.txtAddress, Me.txtFamilyName, Me.TextBox1, Me.Line12, Me.Line13, Me.Line18, Me.TextBox4, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.TextBox5, Me.TextBox6, Me.TextBox7})
        Me.Detail.Height = 0.4270833!
        Me.Detail.Name = "Detail"
        '
        'txtChildName
        '
        Me.txtChildName.CanGrow = False
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.094!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-spac" &
    "e: inherit; ddo-wrap-mode: inherit"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0!
        Me.txtChildName.Width = 1.375!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "TermDate"
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 10.093!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "Date Left"
        Me.txtStopDate.Top = 0!
        Me.txtStopDate.Width = 0.8550005!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "FirstEnrolled"
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 9.029!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "Date Enrolled"
        Me.txtStartDate.Top = 0!
        Me.txtStartDate.Width = 0.9520006!
        '
        'txtPhoneNumber
        '
        Me.txtPhoneNumber.DataField = "ParentHomePhone"
        Me.txtPhoneNumber.Height = 0.1666667!
        Me.txtPhoneNumber.Left = 5.709!
        Me.txtPhoneNumber.Name = "txtPhoneNumber"
        Me.txtPhoneNumber.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-spac" &
    "e: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPhoneNumber.Tag = ""
        Me.txtPhoneNumber.Text = "parent phone "
        Me.txtPhoneNumber.Top = 0!
        Me.txtPhoneNumber.Width = 1.231!
        '
        'txtAddress
        '
        Me.txtAddress.CanGrow = False
        Me.txtAddress.DataField = "Address"
        Me.txtAddress.Height = 0.1666667!
        Me.txtAddress.Left = 1.684!
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-spac" &
    "e: inherit; ddo-wrap-mode: inherit"
        Me.txtAddress.Tag = ""
        Me.txtAddress.Text = "=[Address1] & "" "" & [Address2] "
        Me.txtAddress.Top = 0!
        Me.txtAddress.Width = 2.229!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.CanGrow = False
        Me.txtFamilyName.DataField = "PrimaryParentName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 4.06!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-spac" &
    "e: inherit; ddo-wrap-mode: inherit"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "PrimaryParentName"
        Me.txtFamilyName.Top = 0!
        Me.txtFamilyName.Width = 1.545!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "PhysicianName"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 7.124001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-spac" &
    "e: inherit; ddo-wrap-mode: inherit"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "PhysicianName"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 1.836!
        '
        'Line12
        '
        Me.Line12.Height = 0.407!
        Me.Line12.Left = 1.562!
        Me.Line12.LineWeight = 0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0!
        Me.Line12.Width = 0!
        Me.Line12.X1 = 1.562!
        Me.Line12.X2 = 1.562!
        Me.Line12.Y1 = 0!
        Me.Line12.Y2 = 0.407!
        '
        'Line13
        '
        Me.Line13.Height = 0.407!
        Me.Line13.Left = 3.987!
        Me.Line13.LineWeight = 0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 0!
        Me.Line13.Width = 0!
        Me.Line13.X1 = 3.987!
        Me.Line13.X2 = 3.987!
        Me.Line13.Y1 = 0!
        Me.Line13.Y2 = 0.407!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0.008!
        Me.Line18.LineWeight = 1!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 0.407!
        Me.Line18.Width = 10.981!
        Me.Line18.X1 = 0.008!
        Me.Line18.X2 = 10.989!
        Me.Line18.Y1 = 0.407!
        Me.Line18.Y2 = 0.407!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "CityStateZip"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 1.684!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-spac" &
    "e: inherit; ddo-wrap-mode: inherit"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "CityStateZip"
        Me.TextBox4.Top = 0.188!
        Me.TextBox4.Width = 2.229!
        '
        'Line14
        '
        Me.Line14.Height = 0.407!
        Me.Line14.Left = 5.667!
        Me.Line14.LineWeight = 0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 0!
        Me.Line14.Width = 0!
        Me.Line14.X1 = 5.667!
        Me.Line14.X2 = 5.667!
        Me.Line14.Y1 = 0!
        Me.Line14.Y2 = 0.407!
        '
        'Line15
        '
        Me.Line15.Height = 0.407!
        Me.Line15.Left = 6.999001!
        Me.Line15.LineWeight = 0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 0!
        Me.Line15.Width = 0!
        Me.Line15.X1 = 6.999001!
        Me.Line15.X2 = 6.999001!
        Me.Line15.Y1 = 0!
        Me.Line15.Y2 = 0.407!
        '
        'Line16
        '
        Me.Line16.Height = 0.407!
        Me.Line16.Left = 9.011001!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0!
        Me.Line16.Width = 0!
        Me.Line16.X1 = 9.011001!
        Me.Line16.X2 = 9.011001!
        Me.Line16.Y1 = 0!
        Me.Line16.Y2 = 0.407!
        '
        'Line17
        '
        Me.Line17.Height = 0.407!
        Me.Line17.Left = 9.999001!
        Me.Line17.LineWeight = 0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 0!
        Me.Line17.Width = 0!
        Me.Line17.X1 = 9.999001!
        Me.Line17.X2 = 9.999001!
        Me.Line17.Y1 = 0!
        Me.Line17.Y2 = 0.407!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "SecondaryParentName"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 4.06!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-spac" &
    "e: inherit; ddo-wrap-mode: inherit"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "SecondaryParentName"
        Me.TextBox5.Top = 0.188!
        Me.TextBox5.Width = 1.545!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "PhysicianPhoneNumber"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 7.124001!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-spac" &
    "e: inherit; ddo-wrap-mode: inherit"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "PhysicianPhoneNumber"
        Me.TextBox6.Top = 0.188!
        Me.TextBox6.Width = 1.836!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "ChildDOB"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 0.094!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-spac" &
    "e: inherit; ddo-wrap-mode: inherit"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "ChildDOB"
        Me.TextBox7.Top = 0.188!
        Me.TextBox7.Width = 1.375!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line5, Me.Line3, Me.ReportInfo1, Me.Label14})
        Me.PageFooter.Height = 0.3333334!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0!
        Me.Line5.Width = 10.981!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 10.981!
        Me.Line5.Y1 = 0!
        Me.Line5.Y2 = 0!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.042!
        Me.Line3.Width = 10.981!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 10.981!
        Me.Line3.Y1 = 0.042!
        Me.Line3.Y2 = 0.042!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Page {PageNumber} "
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 9.916!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8pt"
        Me.ReportInfo1.Top = 0.135!
        Me.ReportInfo1.Width = 1.065378!
        '
        'Label14
        '
        Me.Label14.Height = 0.179!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.Label14.Text = "LIC 9040 (10/05)"
        Me.Label14.Top = 0.154!
        Me.Label14.Width = 1.469!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'ProviderHeader
        '
        Me.ProviderHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label480, Me.Line1, Me.TextBox2, Me.TextBox3, Me.Label481, Me.Line485, Me.txtDate, Me.Label605, Me.Line6, Me.Box530})
        Me.ProviderHeader.DataField = "ProviderID"
        Me.ProviderHeader.Height = 0.4066665!
        Me.ProviderHeader.Name = "ProviderHeader"
        Me.ProviderHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnColumn
        '
        'Label480
        '
        Me.Label480.Height = 0.1666667!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.02116689!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = "FACILITY NAME:"
        Me.Label480.Top = 0.04200001!
        Me.Label480.Width = 1.354!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0!
        Me.Line1.Width = 10.981!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.981!
        Me.Line1.Y1 = 0!
        Me.Line1.Y2 = 0!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "License"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 5.907167!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Provider Lic Number"
        Me.TextBox2.Top = 0.219!
        Me.TextBox2.Width = 2.219!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ProviderName"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 0.02116689!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Provider Name"
        Me.TextBox3.Top = 0.219!
        Me.TextBox3.Width = 5.646!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 5.813168!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "FACILITY LICENSE NUMBER"
        Me.Label481.Top = 0.05200002!
        Me.Label481.Width = 1.666!
        '
        'Line485
        '
        Me.Line485.Height = 0.3339998!
        Me.Line485.Left = 8.351168!
        Me.Line485.LineWeight = 0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0.05200002!
        Me.Line485.Width = 0.002165794!
        Me.Line485.X1 = 8.351168!
        Me.Line485.X2 = 8.353333!
        Me.Line485.Y1 = 0.05200002!
        Me.Line485.Y2 = 0.3859998!
        '
        'txtDate
        '
        Me.txtDate.DataField = "Date"
        Me.txtDate.DistinctField = ""
        Me.txtDate.Height = 0.15625!
        Me.txtDate.Left = 8.498168!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtDate.SummaryGroup = ""
        Me.txtDate.Tag = ""
        Me.txtDate.Text = "Date"
        Me.txtDate.Top = 0.209!
        Me.txtDate.Width = 2.198!
        '
        'Label605
        '
        Me.Label605.Height = 0.15625!
        Me.Label605.HyperLink = Nothing
        Me.Label605.Left = 8.393167!
        Me.Label605.Name = "Label605"
        Me.Label605.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label605.Tag = ""
        Me.Label605.Text = "DATE/UPDATE:"
        Me.Label605.Top = 0.05200002!
        Me.Label605.Width = 1.377!
        '
        'Line6
        '
        Me.Line6.Height = 0.3339998!
        Me.Line6.Left = 5.790167!
        Me.Line6.LineWeight = 0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.04100002!
        Me.Line6.Width = 0.0001673698!
        Me.Line6.X1 = 5.790167!
        Me.Line6.X2 = 5.790334!
        Me.Line6.Y1 = 0.04100002!
        Me.Line6.Y2 = 0.3749998!
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.344!
        Me.Box530.Left = 0!
        Me.Box530.LineWeight = 0.5!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, System.Nullable(Of Single)), Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.042!
        Me.Box530.Width = 10.981!
        '
        'ProviderFooter
        '
        Me.ProviderFooter.Height = 0.0!
        Me.ProviderFooter.Name = "ProviderFooter"
        Me.ProviderFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ChildHeader
        '
        Me.ChildHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Line2, Me.Line4, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Label15})
        Me.ChildHeader.DataField = ""
        Me.ChildHeader.Height = 0.3769166!
        Me.ChildHeader.Name = "ChildHeader"
        Me.ChildHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnColumn
        '
        'Label7
        '
        Me.Label7.Height = 0.366!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 8.25pt; font-weight: bold; vertical-align: middle; ddo-char-set: 0"
        Me.Label7.Text = "   Child's Name/ BirthDate"
        Me.Label7.Top = 0!
        Me.Label7.Width = 1.58!
        '
        'Label8
        '
        Me.Label8.Height = 0.366!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.562!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 8.25pt; font-weight: bold; vertical-align: middle; ddo-char-set: 0"
        Me.Label8.Text = "                              Address"
        Me.Label8.Top = 0!
        Me.Label8.Width = 2.406!
        '
        'Label9
        '
        Me.Label9.Height = 0.366!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.969!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 8.25pt; font-weight: bold; vertical-align: middle; ddo-char-set: 0"
        Me.Label9.Text = "         PARENT /GUARDIAN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    NAME(S)"
        Me.Label9.Top = 0!
        Me.Label9.Width = 1.698!
        '
        'Label10
        '
        Me.Label10.Height = 0.366!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.667!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 8.25pt; font-weight: bold; vertical-align: middle; ddo-char-set: 0"
        Me.Label10.Text = "   DAYTIME PHONE OF " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   PARENT / GUARDIAN"
        Me.Label10.Top = 0!
        Me.Label10.Width = 1.332!
        '
        'Label11
        '
        Me.Label11.Height = 0.366!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.981!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 8.25pt; font-weight: bold; vertical-align: middle; ddo-char-set: 0"
        Me.Label11.Text = "     PHYSICIAN NAME AND PHONE"
        Me.Label11.Top = 0!
        Me.Label11.Width = 1.979!
        '
        'Label12
        '
        Me.Label12.Height = 0.147!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 9.011001!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 8.25pt; font-weight: bold; vertical-align: middle; ddo-char-set: 0"
        Me.Label12.Text = "         DATE                 "
        Me.Label12.Top = 0!
        Me.Label12.Width = 0.9699999!
        '
        'Label13
        '
        Me.Label13.Height = 0.293!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 9.981001!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 8.25pt; font-weight: bold; vertical-align: middle; ddo-char-set: 0"
        Me.Label13.Text = "      DATE  LEFT"
        Me.Label13.Top = 0!
        Me.Label13.Width = 0.9490003!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.366!
        Me.Line2.Width = 10.981!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 10.981!
        Me.Line2.Y1 = 0.366!
        Me.Line2.Y2 = 0.366!
        '
        'Line4
        '
        Me.Line4.Height = 0.366!
        Me.Line4.Left = 1.562!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0!
        Me.Line4.Width = 0!
        Me.Line4.X1 = 1.562!
        Me.Line4.X2 = 1.562!
        Me.Line4.Y1 = 0!
        Me.Line4.Y2 = 0.366!
        '
        'Line7
        '
        Me.Line7.Height = 0.366!
        Me.Line7.Left = 3.987!
        Me.Line7.LineWeight = 0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0!
        Me.Line7.Width = 0!
        Me.Line7.X1 = 3.987!
        Me.Line7.X2 = 3.987!
        Me.Line7.Y1 = 0!
        Me.Line7.Y2 = 0.366!
        '
        'Line8
        '
        Me.Line8.Height = 0.366!
        Me.Line8.Left = 5.667!
        Me.Line8.LineWeight = 0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0!
        Me.Line8.Width = 0!
        Me.Line8.X1 = 5.667!
        Me.Line8.X2 = 5.667!
        Me.Line8.Y1 = 0!
        Me.Line8.Y2 = 0.366!
        '
        'Line9
        '
        Me.Line9.Height = 0.366!
        Me.Line9.Left = 6.999001!
        Me.Line9.LineWeight = 0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0!
        Me.Line9.Width = 0!
        Me.Line9.X1 = 6.999001!
        Me.Line9.X2 = 6.999001!
        Me.Line9.Y1 = 0!
        Me.Line9.Y2 = 0.366!
        '
        'Line10
        '
        Me.Line10.Height = 0.366!
        Me.Line10.Left = 9.011001!
        Me.Line10.LineWeight = 0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 0!
        Me.Line10.Width = 0!
        Me.Line10.X1 = 9.011001!
        Me.Line10.X2 = 9.011001!
        Me.Line10.Y1 = 0!
        Me.Line10.Y2 = 0.366!
        '
        'Line11
        '
        Me.Line11.Height = 0.366!
        Me.Line11.Left = 9.999001!
        Me.Line11.LineWeight = 0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 0!
        Me.Line11.Width = 0!
        Me.Line11.X1 = 9.999001!
        Me.Line11.X2 = 9.999001!
        Me.Line11.Y1 = 0!
        Me.Line11.Y2 = 0.366!
        '
        'Label15
        '
        Me.Label15.Height = 0.147!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 8.96!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 9pt; font-weight: bold; vertical-align: middle; ddo-char-set: 0"
        Me.Label15.Text = "        Enrolled             "
        Me.Label15.Top = 0.146!
        Me.Label15.Width = 0.8869998!
        '
        'ChildFooter
        '
        Me.ChildFooter.Height = 0.0!
        Me.ChildFooter.Name = "ChildFooter"
        '
        'ProviderIDHeader_Main
        '
        Me.ProviderIDHeader_Main.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6})
        Me.ProviderIDHeader_Main.DataField = "ProviderID"
        Me.ProviderIDHeader_Main.Height = 1.896!
        Me.ProviderIDHeader_Main.Name = "ProviderIDHeader_Main"
        Me.ProviderIDHeader_Main.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.781!
        Me.Shape1.Left = 6.187664!
        Me.Shape1.LineWeight = 0.5!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, System.Nullable(Of Single)), Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 1.115!
        Me.Shape1.Width = 4.781002!
        '
        'Label1
        '
        Me.Label1.Height = 0.179!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.02066469!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.Label1.Text = "STATE OF CALIFORNIA—HEALTH AND HUMAN SERVICES AGENCY"
        Me.Label1.Top = 0!
        Me.Label1.Width = 3.219!
        '
        'Label2
        '
        Me.Label2.Height = 1.002!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.02066469!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 9.75pt; font-weight: bold"
        Me.Label2.Text = "CHILD CARE FACILITY ROSTER " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(RETAIN FOR 3 YEARS)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHILD CARE CENTERS, INFANT CA" &
    "RE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CENTERS, SCHOOL AGE CENTERS " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AND FAMILY CHILD CARE HOMES"
        Me.Label2.Top = 0.4!
        Me.Label2.Width = 2.813!
        '
        'Label3
        '
        Me.Label3.Height = 0.179!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 8.623665!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 6.75pt"
        Me.Label3.Text = "CALIFORNIA DEPARTMENT OF SOCIAL SERVICES"
        Me.Label3.Top = 0!
        Me.Label3.Width = 2.345!
        '
        'Label4
        '
        Me.Label4.Height = 0.579!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 7.979665!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.Label4.Text = "This roster must be kept in a central location at" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the facility, updated as needed and made " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "available to the licensing ag" &
    "ency upon request."
        Me.Label4.Top = 0.4!
        Me.Label4.Width = 2.988999!
        '
        'Label5
        '
        Me.Label5.Height = 0.781!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.187664!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.Top = 1.115!
        Me.Label5.Width = 4.781!
        '
        'Label6
        '
        Me.Label6.Height = 0.1859999!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 7.396665!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 9.75pt; font-style: italic"
        Me.Label6.Text = "NOTE:"
        Me.Label6.Top = 0.4!
        Me.Label6.Width = 0.5831666!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'LIC9040Report
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.98933!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderIDHeader_Main)
        Me.Sections.Add(Me.ProviderHeader)
        Me.Sections.Add(Me.ChildHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ChildFooter)
        Me.Sections.Add(Me.ProviderFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label605, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents ProviderHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label480 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line485 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label605 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box530 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderIDHeader_Main As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
