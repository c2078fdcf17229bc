Partial Public Class ChildCareServiceAgreementReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChildCareServiceAgreementReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblFullFeeRate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.AgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFullTimeRate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ParentAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ParentCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ParentState = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParentZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line54 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line55 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line56 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line57 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text60 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text62 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text64 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text66 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text70 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line72 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line73 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line74 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line75 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line76 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrivate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Sunday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Monday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tuesday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Wednesday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Thursday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Friday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Saturday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.StopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Hours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.WeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Breakfast = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Lunch = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Snack = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Dinner = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFullFeeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblFullFeeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFullTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParentAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParentCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParentState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrivate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sunday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Monday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tuesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wednesday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Thursday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Friday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Saturday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Breakfast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lunch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Snack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dinner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullFeeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblFullFeeRate, Me.AgencyName, Me.ProviderName, Me.ProviderAddress, Me.txtProviderCityStateZipCode, Me.txtProviderPhone, Me.Line7, Me.Label8, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label42, Me.lblFullTimeRate, Me.lblPartTimeRate, Me.Label45, Me.Label46, Me.ParentName, Me.Label47, Me.FamilyID, Me.Label48, Me.ParentAddress, Me.Label49, Me.ParentCity, Me.Label50, Me.ParentState, Me.Label51, Me.txtParentZipCode, Me.Label52, Me.Line53, Me.Line54, Me.Line59, Me.Line55, Me.Line56, Me.Line57, Me.Line58, Me.Text60, Me.Label61, Me.Text62, Me.Label63, Me.Text64, Me.Label65, Me.Text66, Me.Label67, Me.Text70, Me.Label71, Me.Line72, Me.Line73, Me.Line74, Me.Line75, Me.Line76, Me.Label77, Me.txtPrivate})
        Me.PageHeader.Height = 4.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblFullFeeRate
        '
        Me.lblFullFeeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFullFeeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFullFeeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFullFeeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFullFeeRate.Height = 0.3333333!
        Me.lblFullFeeRate.HyperLink = Nothing
        Me.lblFullFeeRate.Left = 4.75!
        Me.lblFullFeeRate.Name = "lblFullFeeRate"
        Me.lblFullFeeRate.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblFullFeeRate.Tag = ""
        Me.lblFullFeeRate.Text = "Private " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Full-Fee Rate"
        Me.lblFullFeeRate.Top = 3.666667!
        Me.lblFullFeeRate.Visible = False
        Me.lblFullFeeRate.Width = 1.5!
        '
        'AgencyName
        '
        Me.AgencyName.DataField = "AgencyName"
        Me.AgencyName.Height = 0.3333333!
        Me.AgencyName.Left = 0.0!
        Me.AgencyName.Name = "AgencyName"
        Me.AgencyName.Style = "background-color: White; color: Black; font-size: 18pt; font-weight: bold; text-a" & "lign: center"
        Me.AgencyName.Tag = ""
        Me.AgencyName.Text = "AgencyName"
        Me.AgencyName.Top = 0.0!
        Me.AgencyName.Width = 8.0!
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.0!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: center; ddo-char-set: 1"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.5!
        Me.ProviderName.Width = 8.0!
        '
        'ProviderAddress
        '
        Me.ProviderAddress.DataField = "ProviderAddress"
        Me.ProviderAddress.Height = 0.2083333!
        Me.ProviderAddress.Left = 0.0!
        Me.ProviderAddress.Name = "ProviderAddress"
        Me.ProviderAddress.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: center; ddo-char-set: 1"
        Me.ProviderAddress.Tag = ""
        Me.ProviderAddress.Text = "ProviderAddress"
        Me.ProviderAddress.Top = 0.7083333!
        Me.ProviderAddress.Width = 8.0!
        '
        'txtProviderCityStateZipCode
        '
        Me.txtProviderCityStateZipCode.DataField = "ProviderCityStateZip"
        Me.txtProviderCityStateZipCode.Height = 0.2083333!
        Me.txtProviderCityStateZipCode.Left = 0.0!
        Me.txtProviderCityStateZipCode.Name = "txtProviderCityStateZipCode"
        Me.txtProviderCityStateZipCode.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: center; ddo-char-set: 1"
        Me.txtProviderCityStateZipCode.Tag = ""
        Me.txtProviderCityStateZipCode.Text = "ProviderCityStateZip"
        Me.txtProviderCityStateZipCode.Top = 0.9166667!
        Me.txtProviderCityStateZipCode.Width = 8.0!
        '
        'txtProviderPhone
        '
        Me.txtProviderPhone.DataField = "ProviderPhone"
        Me.txtProviderPhone.Height = 0.2083333!
        Me.txtProviderPhone.Left = 0.0!
        Me.txtProviderPhone.Name = "txtProviderPhone"
        Me.txtProviderPhone.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: center; ddo-char-set: 1"
        Me.txtProviderPhone.Tag = ""
        Me.txtProviderPhone.Text = "ProviderPhone"
        Me.txtProviderPhone.Top = 1.125!
        Me.txtProviderPhone.Width = 8.0!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.0!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 1.458333!
        Me.Line7.Width = 8.0!
        Me.Line7.X1 = 0.0!
        Me.Line7.X2 = 8.0!
        Me.Line7.Y1 = 1.458333!
        Me.Line7.Y2 = 1.458333!
        '
        'Label8
        '
        Me.Label8.Height = 0.2916667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Child Care Service Agreement"
        Me.Label8.Top = 1.541667!
        Me.Label8.Width = 8.0!
        '
        'Label27
        '
        Me.Label27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.0!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label27.Tag = ""
        Me.Label27.Text = "S"
        Me.Label27.Top = 3.833333!
        Me.Label27.Width = 0.25!
        '
        'Label28
        '
        Me.Label28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.25!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label28.Tag = ""
        Me.Label28.Text = "M"
        Me.Label28.Top = 3.833333!
        Me.Label28.Width = 0.25!
        '
        'Label29
        '
        Me.Label29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.5!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label29.Tag = ""
        Me.Label29.Text = "T"
        Me.Label29.Top = 3.833333!
        Me.Label29.Width = 0.25!
        '
        'Label30
        '
        Me.Label30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.75!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label30.Tag = ""
        Me.Label30.Text = "W"
        Me.Label30.Top = 3.833333!
        Me.Label30.Width = 0.25!
        '
        'Label31
        '
        Me.Label31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Height = 0.1666667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 1.0!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label31.Tag = ""
        Me.Label31.Text = "T"
        Me.Label31.Top = 3.833333!
        Me.Label31.Width = 0.25!
        '
        'Label32
        '
        Me.Label32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 1.25!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label32.Tag = ""
        Me.Label32.Text = "F"
        Me.Label32.Top = 3.833333!
        Me.Label32.Width = 0.25!
        '
        'Label33
        '
        Me.Label33.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Height = 0.1666667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 1.5!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label33.Tag = ""
        Me.Label33.Text = "S"
        Me.Label33.Top = 3.833333!
        Me.Label33.Width = 0.25!
        '
        'Label34
        '
        Me.Label34.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Height = 0.1666667!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 7.0!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label34.Tag = ""
        Me.Label34.Text = "B"
        Me.Label34.Top = 3.833333!
        Me.Label34.Width = 0.25!
        '
        'Label35
        '
        Me.Label35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 7.25!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label35.Tag = ""
        Me.Label35.Text = "L"
        Me.Label35.Top = 3.833333!
        Me.Label35.Width = 0.25!
        '
        'Label36
        '
        Me.Label36.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Height = 0.1666667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 7.5!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label36.Tag = ""
        Me.Label36.Text = "S"
        Me.Label36.Top = 3.833333!
        Me.Label36.Width = 0.25!
        '
        'Label37
        '
        Me.Label37.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Height = 0.1666667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 7.75!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label37.Tag = ""
        Me.Label37.Text = "D"
        Me.Label37.Top = 3.833333!
        Me.Label37.Width = 0.25!
        '
        'Label38
        '
        Me.Label38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Height = 0.3333333!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 1.75!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label38.Tag = ""
        Me.Label38.Text = "Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time"
        Me.Label38.Top = 3.666667!
        Me.Label38.Width = 0.75!
        '
        'Label39
        '
        Me.Label39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Height = 0.1666667!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.0!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Days"
        Me.Label39.Top = 3.666667!
        Me.Label39.Width = 1.75!
        '
        'Label40
        '
        Me.Label40.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Height = 0.3333333!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 2.5!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Stop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time"
        Me.Label40.Top = 3.666667!
        Me.Label40.Width = 0.75!
        '
        'Label41
        '
        Me.Label41.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Height = 0.3333333!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 3.25!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Daily" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hours" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time"
        Me.Label41.Top = 3.666667!
        Me.Label41.Width = 0.75!
        '
        'Label42
        '
        Me.Label42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.3333333!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 4.0!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label42.Tag = ""
        Me.Label42.Text = "Weekly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hours"
        Me.Label42.Top = 3.666667!
        Me.Label42.Width = 0.75!
        '
        'lblFullTimeRate
        '
        Me.lblFullTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFullTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFullTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFullTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFullTimeRate.Height = 0.3333333!
        Me.lblFullTimeRate.HyperLink = Nothing
        Me.lblFullTimeRate.Left = 4.75!
        Me.lblFullTimeRate.Name = "lblFullTimeRate"
        Me.lblFullTimeRate.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblFullTimeRate.Tag = ""
        Me.lblFullTimeRate.Text = "Full Time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fee"
        Me.lblFullTimeRate.Top = 3.666667!
        Me.lblFullTimeRate.Visible = False
        Me.lblFullTimeRate.Width = 0.75!
        '
        'lblPartTimeRate
        '
        Me.lblPartTimeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPartTimeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPartTimeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPartTimeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPartTimeRate.Height = 0.3333333!
        Me.lblPartTimeRate.HyperLink = Nothing
        Me.lblPartTimeRate.Left = 5.5!
        Me.lblPartTimeRate.Name = "lblPartTimeRate"
        Me.lblPartTimeRate.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblPartTimeRate.Tag = ""
        Me.lblPartTimeRate.Text = "Part Time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fee"
        Me.lblPartTimeRate.Top = 3.666667!
        Me.lblPartTimeRate.Visible = False
        Me.lblPartTimeRate.Width = 0.75!
        '
        'Label45
        '
        Me.Label45.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Height = 0.3333333!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 6.25!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label45.Tag = ""
        Me.Label45.Text = "Program" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Code"
        Me.Label45.Top = 3.666667!
        Me.Label45.Width = 0.75!
        '
        'Label46
        '
        Me.Label46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Height = 0.1666667!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 7.0!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label46.Tag = ""
        Me.Label46.Text = "Meals Served"
        Me.Label46.Top = 3.666667!
        Me.Label46.Width = 1.0!
        '
        'ParentName
        '
        Me.ParentName.DataField = "ParentName"
        Me.ParentName.Height = 0.2083333!
        Me.ParentName.Left = 1.083333!
        Me.ParentName.Name = "ParentName"
        Me.ParentName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: left; ddo-char-set: 1"
        Me.ParentName.Tag = ""
        Me.ParentName.Text = "ParentName"
        Me.ParentName.Top = 2.041667!
        Me.ParentName.Width = 5.0!
        '
        'Label47
        '
        Me.Label47.Height = 0.2083333!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.0!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Parent Name"
        Me.Label47.Top = 2.041667!
        Me.Label47.Width = 1.041667!
        '
        'FamilyID
        '
        Me.FamilyID.DataField = "FamilyID"
        Me.FamilyID.Height = 0.2083333!
        Me.FamilyID.Left = 7.0!
        Me.FamilyID.Name = "FamilyID"
        Me.FamilyID.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: left; ddo-char-set: 1"
        Me.FamilyID.Tag = ""
        Me.FamilyID.Text = "FamilyID"
        Me.FamilyID.Top = 2.041667!
        Me.FamilyID.Width = 1.0!
        '
        'Label48
        '
        Me.Label48.Height = 0.2083333!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 6.208333!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label48.Tag = ""
        Me.Label48.Text = "Family ID"
        Me.Label48.Top = 2.041667!
        Me.Label48.Width = 0.75!
        '
        'ParentAddress
        '
        Me.ParentAddress.DataField = "ParentAddress"
        Me.ParentAddress.Height = 0.2083333!
        Me.ParentAddress.Left = 1.25!
        Me.ParentAddress.Name = "ParentAddress"
        Me.ParentAddress.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: left; ddo-char-set: 1"
        Me.ParentAddress.Tag = ""
        Me.ParentAddress.Text = "ParentAddress"
        Me.ParentAddress.Top = 2.333333!
        Me.ParentAddress.Width = 2.166667!
        '
        'Label49
        '
        Me.Label49.Height = 0.2083333!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.0!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Parent Address"
        Me.Label49.Top = 2.333333!
        Me.Label49.Width = 1.208333!
        '
        'ParentCity
        '
        Me.ParentCity.DataField = "ParentCity"
        Me.ParentCity.Height = 0.2083333!
        Me.ParentCity.Left = 3.833333!
        Me.ParentCity.Name = "ParentCity"
        Me.ParentCity.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: left; ddo-char-set: 1"
        Me.ParentCity.Tag = ""
        Me.ParentCity.Text = "ParentCity"
        Me.ParentCity.Top = 2.333333!
        Me.ParentCity.Width = 1.208333!
        '
        'Label50
        '
        Me.Label50.Height = 0.2083333!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 3.458333!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label50.Tag = ""
        Me.Label50.Text = "City"
        Me.Label50.Top = 2.333333!
        Me.Label50.Width = 0.3333333!
        '
        'ParentState
        '
        Me.ParentState.DataField = "ParentState"
        Me.ParentState.Height = 0.2083333!
        Me.ParentState.Left = 5.583333!
        Me.ParentState.Name = "ParentState"
        Me.ParentState.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: left; ddo-char-set: 1"
        Me.ParentState.Tag = ""
        Me.ParentState.Text = "ParentState"
        Me.ParentState.Top = 2.333333!
        Me.ParentState.Width = 0.5!
        '
        'Label51
        '
        Me.Label51.Height = 0.2083333!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 5.083333!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label51.Tag = ""
        Me.Label51.Text = "State"
        Me.Label51.Top = 2.333333!
        Me.Label51.Width = 0.4583333!
        '
        'txtParentZipCode
        '
        Me.txtParentZipCode.DataField = "ParentZipCode"
        Me.txtParentZipCode.Height = 0.2083333!
        Me.txtParentZipCode.Left = 7.0!
        Me.txtParentZipCode.Name = "txtParentZipCode"
        Me.txtParentZipCode.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: left; ddo-char-set: 1"
        Me.txtParentZipCode.Tag = ""
        Me.txtParentZipCode.Text = "ParentZipCode"
        Me.txtParentZipCode.Top = 2.333333!
        Me.txtParentZipCode.Width = 1.0!
        '
        'Label52
        '
        Me.Label52.Height = 0.2083333!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 6.208333!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Zip Code"
        Me.Label52.Top = 2.333333!
        Me.Label52.Width = 0.75!
        '
        'Line53
        '
        Me.Line53.Height = 0.0!
        Me.Line53.Left = 0.0!
        Me.Line53.LineWeight = 2.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 2.666667!
        Me.Line53.Width = 8.0!
        Me.Line53.X1 = 0.0!
        Me.Line53.X2 = 8.0!
        Me.Line53.Y1 = 2.666667!
        Me.Line53.Y2 = 2.666667!
        '
        'Line54
        '
        Me.Line54.Height = 0.0!
        Me.Line54.Left = 1.083333!
        Me.Line54.LineWeight = 0.0!
        Me.Line54.Name = "Line54"
        Me.Line54.Tag = ""
        Me.Line54.Top = 2.25!
        Me.Line54.Width = 5.0!
        Me.Line54.X1 = 1.083333!
        Me.Line54.X2 = 6.083333!
        Me.Line54.Y1 = 2.25!
        Me.Line54.Y2 = 2.25!
        '
        'Line59
        '
        Me.Line59.Height = 0.0!
        Me.Line59.Left = 7.0!
        Me.Line59.LineWeight = 0.0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 2.25!
        Me.Line59.Width = 1.0!
        Me.Line59.X1 = 7.0!
        Me.Line59.X2 = 8.0!
        Me.Line59.Y1 = 2.25!
        Me.Line59.Y2 = 2.25!
        '
        'Line55
        '
        Me.Line55.Height = 0.0!
        Me.Line55.Left = 1.25!
        Me.Line55.LineWeight = 0.0!
        Me.Line55.Name = "Line55"
        Me.Line55.Tag = ""
        Me.Line55.Top = 2.541667!
        Me.Line55.Width = 2.166667!
        Me.Line55.X1 = 1.25!
        Me.Line55.X2 = 3.416667!
        Me.Line55.Y1 = 2.541667!
        Me.Line55.Y2 = 2.541667!
        '
        'Line56
        '
        Me.Line56.Height = 0.0!
        Me.Line56.Left = 3.833333!
        Me.Line56.LineWeight = 0.0!
        Me.Line56.Name = "Line56"
        Me.Line56.Tag = ""
        Me.Line56.Top = 2.541667!
        Me.Line56.Width = 1.208334!
        Me.Line56.X1 = 3.833333!
        Me.Line56.X2 = 5.041667!
        Me.Line56.Y1 = 2.541667!
        Me.Line56.Y2 = 2.541667!
        '
        'Line57
        '
        Me.Line57.Height = 0.0!
        Me.Line57.Left = 5.583333!
        Me.Line57.LineWeight = 0.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Tag = ""
        Me.Line57.Top = 2.541667!
        Me.Line57.Width = 0.5!
        Me.Line57.X1 = 5.583333!
        Me.Line57.X2 = 6.083333!
        Me.Line57.Y1 = 2.541667!
        Me.Line57.Y2 = 2.541667!
        '
        'Line58
        '
        Me.Line58.Height = 0.0!
        Me.Line58.Left = 7.0!
        Me.Line58.LineWeight = 0.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Tag = ""
        Me.Line58.Top = 2.541667!
        Me.Line58.Width = 1.0!
        Me.Line58.X1 = 7.0!
        Me.Line58.X2 = 8.0!
        Me.Line58.Y1 = 2.541667!
        Me.Line58.Y2 = 2.541667!
        '
        'Text60
        '
        Me.Text60.DataField = "ChildName"
        Me.Text60.Height = 0.2083333!
        Me.Text60.Left = 1.083333!
        Me.Text60.Name = "Text60"
        Me.Text60.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: left; ddo-char-set: 1"
        Me.Text60.Tag = ""
        Me.Text60.Text = "ChildName"
        Me.Text60.Top = 2.833333!
        Me.Text60.Width = 5.0!
        '
        'Label61
        '
        Me.Label61.Height = 0.2083333!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.0!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label61.Tag = ""
        Me.Label61.Text = "Child Name"
        Me.Label61.Top = 2.833333!
        Me.Label61.Width = 1.041667!
        '
        'Text62
        '
        Me.Text62.DataField = "ChildID"
        Me.Text62.Height = 0.2083333!
        Me.Text62.Left = 7.0!
        Me.Text62.Name = "Text62"
        Me.Text62.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: left; ddo-char-set: 1"
        Me.Text62.Tag = ""
        Me.Text62.Text = "ChildID"
        Me.Text62.Top = 2.833333!
        Me.Text62.Width = 1.0!
        '
        'Label63
        '
        Me.Label63.Height = 0.2083333!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 6.291667!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Child ID"
        Me.Label63.Top = 2.833333!
        Me.Label63.Width = 0.6666667!
        '
        'Text64
        '
        Me.Text64.DataField = "StartDate"
        Me.Text64.Height = 0.2083333!
        Me.Text64.Left = 2.083333!
        Me.Text64.Name = "Text64"
        Me.Text64.OutputFormat = resources.GetString("Text64.OutputFormat")
        Me.Text64.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: left; ddo-char-set: 1"
        Me.Text64.Tag = ""
        Me.Text64.Text = "StartDate"
        Me.Text64.Top = 3.125!
        Me.Text64.Width = 1.208333!
        '
        'Label65
        '
        Me.Label65.Height = 0.2083333!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 1.25!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label65.Tag = ""
        Me.Label65.Text = "Beginning"
        Me.Label65.Top = 3.125!
        Me.Label65.Width = 0.7916667!
        '
        'Text66
        '
        Me.Text66.DataField = "StopDate"
        Me.Text66.Height = 0.2083333!
        Me.Text66.Left = 3.75!
        Me.Text66.Name = "Text66"
        Me.Text66.OutputFormat = resources.GetString("Text66.OutputFormat")
        Me.Text66.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: left; ddo-char-set: 1"
        Me.Text66.Tag = ""
        Me.Text66.Text = "StopDate"
        Me.Text66.Top = 3.125!
        Me.Text66.Width = 1.208333!
        '
        'Label67
        '
        Me.Label67.Height = 0.2083333!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 3.375!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Ending"
        Me.Label67.Top = 3.125!
        Me.Label67.Width = 0.3333333!
        '
        'Text70
        '
        Me.Text70.DataField = "ScheduleID"
        Me.Text70.Height = 0.2083333!
        Me.Text70.Left = 7.0!
        Me.Text70.Name = "Text70"
        Me.Text70.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & "t-align: left; ddo-char-set: 1"
        Me.Text70.Tag = ""
        Me.Text70.Text = "ScheduleID"
        Me.Text70.Top = 3.125!
        Me.Text70.Width = 1.0!
        '
        'Label71
        '
        Me.Label71.Height = 0.2083333!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 6.0!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Schedule ID"
        Me.Label71.Top = 3.125!
        Me.Label71.Width = 0.9583333!
        '
        'Line72
        '
        Me.Line72.Height = 0.0!
        Me.Line72.Left = 1.083333!
        Me.Line72.LineWeight = 0.0!
        Me.Line72.Name = "Line72"
        Me.Line72.Tag = ""
        Me.Line72.Top = 3.041667!
        Me.Line72.Width = 5.0!
        Me.Line72.X1 = 1.083333!
        Me.Line72.X2 = 6.083333!
        Me.Line72.Y1 = 3.041667!
        Me.Line72.Y2 = 3.041667!
        '
        'Line73
        '
        Me.Line73.Height = 0.0!
        Me.Line73.Left = 7.0!
        Me.Line73.LineWeight = 0.0!
        Me.Line73.Name = "Line73"
        Me.Line73.Tag = ""
        Me.Line73.Top = 3.041667!
        Me.Line73.Width = 1.0!
        Me.Line73.X1 = 7.0!
        Me.Line73.X2 = 8.0!
        Me.Line73.Y1 = 3.041667!
        Me.Line73.Y2 = 3.041667!
        '
        'Line74
        '
        Me.Line74.Height = 0.0!
        Me.Line74.Left = 2.083333!
        Me.Line74.LineWeight = 0.0!
        Me.Line74.Name = "Line74"
        Me.Line74.Tag = ""
        Me.Line74.Top = 3.333333!
        Me.Line74.Width = 1.208334!
        Me.Line74.X1 = 2.083333!
        Me.Line74.X2 = 3.291667!
        Me.Line74.Y1 = 3.333333!
        Me.Line74.Y2 = 3.333333!
        '
        'Line75
        '
        Me.Line75.Height = 0.0!
        Me.Line75.Left = 3.75!
        Me.Line75.LineWeight = 0.0!
        Me.Line75.Name = "Line75"
        Me.Line75.Tag = ""
        Me.Line75.Top = 3.333333!
        Me.Line75.Width = 1.208333!
        Me.Line75.X1 = 3.75!
        Me.Line75.X2 = 4.958333!
        Me.Line75.Y1 = 3.333333!
        Me.Line75.Y2 = 3.333333!
        '
        'Line76
        '
        Me.Line76.Height = 0.0!
        Me.Line76.Left = 7.0!
        Me.Line76.LineWeight = 0.0!
        Me.Line76.Name = "Line76"
        Me.Line76.Tag = ""
        Me.Line76.Top = 3.333333!
        Me.Line76.Width = 1.0!
        Me.Line76.X1 = 7.0!
        Me.Line76.X2 = 8.0!
        Me.Line76.Y1 = 3.333333!
        Me.Line76.Y2 = 3.333333!
        '
        'Label77
        '
        Me.Label77.Height = 0.2083333!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.0!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
        Me.Label77.Tag = ""
        Me.Label77.Text = "Effective Date:"
        Me.Label77.Top = 3.125!
        Me.Label77.Width = 1.208333!
        '
        'txtPrivate
        '
        Me.txtPrivate.DataField = "PrivateFamily"
        Me.txtPrivate.Height = 0.1666667!
        Me.txtPrivate.Left = 0.0!
        Me.txtPrivate.Name = "txtPrivate"
        Me.txtPrivate.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left; ddo-char-set: 1"
        Me.txtPrivate.Tag = ""
        Me.txtPrivate.Text = "PrivateFamily"
        Me.txtPrivate.Top = 3.417!
        Me.txtPrivate.Visible = False
        Me.txtPrivate.Width = 0.5!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Sunday, Me.Monday, Me.Tuesday, Me.Wednesday, Me.Thursday, Me.Friday, Me.Saturday, Me.StartTime, Me.StopTime, Me.Hours, Me.WeeklyHours, Me.txtFullTimeFee, Me.txtPartTimeFee, Me.ProgramCode, Me.Breakfast, Me.Lunch, Me.Snack, Me.Dinner, Me.txtFullFeeRate})
        Me.Detail.Height = 0.2605834!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Sunday
        '
        Me.Sunday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Sunday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Sunday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Sunday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Sunday.DataField = "Sunday"
        Me.Sunday.Height = 0.25!
        Me.Sunday.Left = 0.0!
        Me.Sunday.Name = "Sunday"
        Me.Sunday.Style = "background-color: Silver; color: Black; font-weight: normal; text-align: center; " & "ddo-char-set: 1"
        Me.Sunday.Tag = ""
        Me.Sunday.Text = "Sun"
        Me.Sunday.Top = 0.0!
        Me.Sunday.Width = 0.25!
        '
        'Monday
        '
        Me.Monday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Monday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Monday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Monday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Monday.DataField = "Monday"
        Me.Monday.Height = 0.25!
        Me.Monday.Left = 0.25!
        Me.Monday.Name = "Monday"
        Me.Monday.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; dd" & "o-char-set: 1"
        Me.Monday.Tag = ""
        Me.Monday.Text = "Mon"
        Me.Monday.Top = 0.0!
        Me.Monday.Width = 0.25!
        '
        'Tuesday
        '
        Me.Tuesday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Tuesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Tuesday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Tuesday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Tuesday.DataField = "Tuesday"
        Me.Tuesday.Height = 0.25!
        Me.Tuesday.Left = 0.5!
        Me.Tuesday.Name = "Tuesday"
        Me.Tuesday.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; dd" & "o-char-set: 1"
        Me.Tuesday.Tag = ""
        Me.Tuesday.Text = "Tu"
        Me.Tuesday.Top = 0.0!
        Me.Tuesday.Width = 0.25!
        '
        'Wednesday
        '
        Me.Wednesday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Wednesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Wednesday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Wednesday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Wednesday.DataField = "Wednesday"
        Me.Wednesday.Height = 0.25!
        Me.Wednesday.Left = 0.75!
        Me.Wednesday.Name = "Wednesday"
        Me.Wednesday.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; dd" & "o-char-set: 1"
        Me.Wednesday.Tag = ""
        Me.Wednesday.Text = "We"
        Me.Wednesday.Top = 0.0!
        Me.Wednesday.Width = 0.25!
        '
        'Thursday
        '
        Me.Thursday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Thursday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Thursday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Thursday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Thursday.DataField = "Thursday"
        Me.Thursday.Height = 0.25!
        Me.Thursday.Left = 1.0!
        Me.Thursday.Name = "Thursday"
        Me.Thursday.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; dd" & "o-char-set: 1"
        Me.Thursday.Tag = ""
        Me.Thursday.Text = "Th"
        Me.Thursday.Top = 0.0!
        Me.Thursday.Width = 0.25!
        '
        'Friday
        '
        Me.Friday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Friday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Friday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Friday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Friday.DataField = "Friday"
        Me.Friday.Height = 0.25!
        Me.Friday.Left = 1.25!
        Me.Friday.Name = "Friday"
        Me.Friday.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; dd" & "o-char-set: 1"
        Me.Friday.Tag = ""
        Me.Friday.Text = "Fri"
        Me.Friday.Top = 0.0!
        Me.Friday.Width = 0.25!
        '
        'Saturday
        '
        Me.Saturday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Saturday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Saturday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Saturday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Saturday.DataField = "Saturday"
        Me.Saturday.Height = 0.25!
        Me.Saturday.Left = 1.5!
        Me.Saturday.Name = "Saturday"
        Me.Saturday.Style = "background-color: Silver; color: Black; font-weight: normal; text-align: center; " & "ddo-char-set: 1"
        Me.Saturday.Tag = ""
        Me.Saturday.Text = "Sa"
        Me.Saturday.Top = 0.0!
        Me.Saturday.Width = 0.25!
        '
        'StartTime
        '
        Me.StartTime.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.StartTime.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.StartTime.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.StartTime.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.StartTime.DataField = "StartTime"
        Me.StartTime.Height = 0.25!
        Me.StartTime.Left = 1.75!
        Me.StartTime.Name = "StartTime"
        Me.StartTime.OutputFormat = resources.GetString("StartTime.OutputFormat")
        Me.StartTime.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; dd" & "o-char-set: 1"
        Me.StartTime.Tag = ""
        Me.StartTime.Text = "StartTime"
        Me.StartTime.Top = 0.0!
        Me.StartTime.Width = 0.75!
        '
        'StopTime
        '
        Me.StopTime.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.StopTime.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.StopTime.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.StopTime.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.StopTime.DataField = "StopTime"
        Me.StopTime.Height = 0.25!
        Me.StopTime.Left = 2.5!
        Me.StopTime.Name = "StopTime"
        Me.StopTime.OutputFormat = resources.GetString("StopTime.OutputFormat")
        Me.StopTime.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; dd" & "o-char-set: 1"
        Me.StopTime.Tag = ""
        Me.StopTime.Text = "StopTime"
        Me.StopTime.Top = 0.0!
        Me.StopTime.Width = 0.75!
        '
        'Hours
        '
        Me.Hours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Hours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Hours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Hours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Hours.DataField = "Hours"
        Me.Hours.Height = 0.25!
        Me.Hours.Left = 3.25!
        Me.Hours.Name = "Hours"
        Me.Hours.OutputFormat = resources.GetString("Hours.OutputFormat")
        Me.Hours.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; dd" & "o-char-set: 1"
        Me.Hours.Tag = ""
        Me.Hours.Text = "Hours"
        Me.Hours.Top = 0.0!
        Me.Hours.Width = 0.75!
        '
        'WeeklyHours
        '
        Me.WeeklyHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.WeeklyHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.WeeklyHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.WeeklyHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.WeeklyHours.DataField = "WeeklyHours"
        Me.WeeklyHours.Height = 0.25!
        Me.WeeklyHours.Left = 4.0!
        Me.WeeklyHours.Name = "WeeklyHours"
        Me.WeeklyHours.OutputFormat = resources.GetString("WeeklyHours.OutputFormat")
        Me.WeeklyHours.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; dd" & "o-char-set: 1"
        Me.WeeklyHours.Tag = ""
        Me.WeeklyHours.Text = "WeeklyHours"
        Me.WeeklyHours.Top = 0.0!
        Me.WeeklyHours.Width = 0.75!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFullTimeFee.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFullTimeFee.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFullTimeFee.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFullTimeFee.DataField = "FullTimeFee"
        Me.txtFullTimeFee.Height = 0.25!
        Me.txtFullTimeFee.Left = 4.75!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = resources.GetString("txtFullTimeFee.OutputFormat")
        Me.txtFullTimeFee.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; dd" & "o-char-set: 1"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = "FullTimeFee"
        Me.txtFullTimeFee.Top = 0.0!
        Me.txtFullTimeFee.Width = 0.75!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPartTimeFee.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPartTimeFee.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPartTimeFee.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPartTimeFee.DataField = "PartTimeFee"
        Me.txtPartTimeFee.Height = 0.25!
        Me.txtPartTimeFee.Left = 5.5!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = resources.GetString("txtPartTimeFee.OutputFormat")
        Me.txtPartTimeFee.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; dd" & "o-char-set: 1"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = "PartTimeFee"
        Me.txtPartTimeFee.Top = 0.0!
        Me.txtPartTimeFee.Width = 0.75!
        '
        'ProgramCode
        '
        Me.ProgramCode.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ProgramCode.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ProgramCode.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ProgramCode.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ProgramCode.DataField = "ProgramCode"
        Me.ProgramCode.Height = 0.25!
        Me.ProgramCode.Left = 6.25!
        Me.ProgramCode.Name = "ProgramCode"
        Me.ProgramCode.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" & "o-char-set: 1"
        Me.ProgramCode.Tag = ""
        Me.ProgramCode.Text = "ProgCode"
        Me.ProgramCode.Top = 0.0!
        Me.ProgramCode.Width = 0.75!
        '
        'Breakfast
        '
        Me.Breakfast.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Breakfast.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Breakfast.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Breakfast.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Breakfast.DataField = "Breakfast"
        Me.Breakfast.Height = 0.25!
        Me.Breakfast.Left = 7.0!
        Me.Breakfast.Name = "Breakfast"
        Me.Breakfast.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" & "do-char-set: 1"
        Me.Breakfast.Tag = ""
        Me.Breakfast.Text = "Breakfast"
        Me.Breakfast.Top = 0.0!
        Me.Breakfast.Width = 0.25!
        '
        'Lunch
        '
        Me.Lunch.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Lunch.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Lunch.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Lunch.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Lunch.DataField = "Lunch"
        Me.Lunch.Height = 0.25!
        Me.Lunch.Left = 7.25!
        Me.Lunch.Name = "Lunch"
        Me.Lunch.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" & "do-char-set: 1"
        Me.Lunch.Tag = ""
        Me.Lunch.Text = "Lunch"
        Me.Lunch.Top = 0.0!
        Me.Lunch.Width = 0.25!
        '
        'Snack
        '
        Me.Snack.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Snack.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Snack.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Snack.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Snack.DataField = "Snack"
        Me.Snack.Height = 0.25!
        Me.Snack.Left = 7.5!
        Me.Snack.Name = "Snack"
        Me.Snack.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" & "do-char-set: 1"
        Me.Snack.Tag = ""
        Me.Snack.Text = "Snack"
        Me.Snack.Top = 0.0!
        Me.Snack.Width = 0.25!
        '
        'Dinner
        '
        Me.Dinner.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Dinner.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Dinner.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Dinner.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Dinner.DataField = "Dinner"
        Me.Dinner.Height = 0.25!
        Me.Dinner.Left = 7.75!
        Me.Dinner.Name = "Dinner"
        Me.Dinner.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" & "do-char-set: 1"
        Me.Dinner.Tag = ""
        Me.Dinner.Text = "Dinner"
        Me.Dinner.Top = 0.0!
        Me.Dinner.Width = 0.25!
        '
        'txtFullFeeRate
        '
        Me.txtFullFeeRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFullFeeRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFullFeeRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFullFeeRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFullFeeRate.DataField = "FullFeeRate"
        Me.txtFullFeeRate.Height = 0.25!
        Me.txtFullFeeRate.Left = 4.75!
        Me.txtFullFeeRate.Name = "txtFullFeeRate"
        Me.txtFullFeeRate.OutputFormat = resources.GetString("txtFullFeeRate.OutputFormat")
        Me.txtFullFeeRate.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; dd" & "o-char-set: 1"
        Me.txtFullFeeRate.Tag = ""
        Me.txtFullFeeRate.Text = "FullFeeRate"
        Me.txtFullFeeRate.Top = 0.0!
        Me.txtFullFeeRate.Width = 1.5!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.0!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9, Me.CheckBox10, Me.Label1, Me.Label2, Me.Line1, Me.Line2, Me.Label3, Me.Line3, Me.Label4, Me.Line4})
        Me.ScheduleIDFooter.Height = 4.062533!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.2083!
        Me.CheckBox1.Left = 0.5417!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = "font-size: 12pt"
        Me.CheckBox1.Text = " I have reviewed and agree to the schedule & fees listed above."
        Me.CheckBox1.Top = 0.375!
        Me.CheckBox1.Width = 7.0!
        '
        'CheckBox2
        '
        Me.CheckBox2.Height = 0.2083!
        Me.CheckBox2.Left = 0.5417!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = "font-size: 12pt"
        Me.CheckBox2.Text = " I agree to pay all fees by due date listed on the monthly family fee statement."
        Me.CheckBox2.Top = 0.6458!
        Me.CheckBox2.Width = 7.0!
        '
        'CheckBox3
        '
        Me.CheckBox3.Height = 0.2083!
        Me.CheckBox3.Left = 0.5417!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = "font-size: 12pt"
        Me.CheckBox3.Text = " I agree to comply with all policies stated in the parent handbook."
        Me.CheckBox3.Top = 0.9166!
        Me.CheckBox3.Width = 7.0!
        '
        'CheckBox4
        '
        Me.CheckBox4.Height = 0.4167!
        Me.CheckBox4.Left = 0.5417!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = "font-size: 12pt"
        Me.CheckBox4.Text = " I have received eligibility guidelines and information on the importance and bene" &
    "fits of Women, Infants and Children (WIC) program."
        Me.CheckBox4.Top = 1.1874!
        Me.CheckBox4.Width = 7.0!
        '
        'CheckBox5
        '
        Me.CheckBox5.Height = 0.2083!
        Me.CheckBox5.Left = 0.5417!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = "font-size: 12pt"
        Me.CheckBox5.Text = " I have been notified of Notice of Action Complaint Procedures."
        Me.CheckBox5.Top = 1.6666!
        Me.CheckBox5.Width = 7.0!
        '
        'CheckBox6
        '
        Me.CheckBox6.Height = 0.2083!
        Me.CheckBox6.Left = 0.5417!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = "font-size: 12pt"
        Me.CheckBox6.Text = " I have been notified of Discrimination Complaint Procedures."
        Me.CheckBox6.Top = 1.9374!
        Me.CheckBox6.Width = 7.0!
        '
        'CheckBox7
        '
        Me.CheckBox7.Height = 0.2083!
        Me.CheckBox7.Left = 0.5417!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = "font-size: 12pt"
        Me.CheckBox7.Text = " I have been notified of Sexual Harassment Complaint Procedures."
        Me.CheckBox7.Top = 2.2082!
        Me.CheckBox7.Width = 7.0!
        '
        'CheckBox8
        '
        Me.CheckBox8.Height = 0.2083!
        Me.CheckBox8.Left = 0.5417!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = "font-size: 12pt"
        Me.CheckBox8.Text = " I have been notified of Grievance Procedures."
        Me.CheckBox8.Top = 2.479!
        Me.CheckBox8.Width = 7.0!
        '
        'CheckBox9
        '
        Me.CheckBox9.Height = 0.2083!
        Me.CheckBox9.Left = 0.5417!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = "font-size: 12pt"
        Me.CheckBox9.Text = " I have been notified of Uniform Complaint Procedures."
        Me.CheckBox9.Top = 2.7498!
        Me.CheckBox9.Width = 7.0!
        '
        'CheckBox10
        '
        Me.CheckBox10.Height = 0.2083!
        Me.CheckBox10.Left = 0.5417!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = "font-size: 12pt"
        Me.CheckBox10.Text = " I have been notified of AB2865 (Spraying of Pesticides)."
        Me.CheckBox10.Top = 3.0206!
        Me.CheckBox10.Width = 7.0!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 12pt; font-weight: bold"
        Me.Label1.Text = "Signature of Parent"
        Me.Label1.Top = 3.5417!
        Me.Label1.Width = 1.625!
        '
        'Label2
        '
        Me.Label2.Height = 0.2083!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 12pt; font-weight: bold"
        Me.Label2.Text = "Signature of Agency Representative"
        Me.Label2.Top = 3.833!
        Me.Label2.Width = 2.9583!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 1.625!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 3.75!
        Me.Line1.Width = 4.4583!
        Me.Line1.X1 = 1.625!
        Me.Line1.X2 = 6.0833!
        Me.Line1.Y1 = 3.75!
        Me.Line1.Y2 = 3.75!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 2.875!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 4.041!
        Me.Line2.Width = 3.2083!
        Me.Line2.X1 = 2.875!
        Me.Line2.X2 = 6.0833!
        Me.Line2.Y1 = 4.041!
        Me.Line2.Y2 = 4.041!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.0833!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 12pt; font-weight: bold"
        Me.Label3.Text = "Date"
        Me.Label3.Top = 3.542!
        Me.Label3.Width = 0.4167!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 6.5!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 3.75!
        Me.Line3.Width = 1.5003!
        Me.Line3.X1 = 6.5!
        Me.Line3.X2 = 8.0003!
        Me.Line3.Y1 = 3.75!
        Me.Line3.Y2 = 3.75!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.083!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 12pt; font-weight: bold"
        Me.Label4.Text = "Date"
        Me.Label4.Top = 3.833!
        Me.Label4.Width = 0.4167!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 6.4997!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 4.041!
        Me.Line4.Width = 1.500299!
        Me.Line4.X1 = 6.4997!
        Me.Line4.X2 = 7.999999!
        Me.Line4.Y1 = 4.041!
        Me.Line4.Y2 = 4.041!
        '
        'ChildCareServiceAgreementReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREREPOR" &
    "TS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptChildCareServiceAgreement]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0003!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblFullFeeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFullTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPartTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParentAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParentCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParentState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrivate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sunday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Monday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tuesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wednesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Thursday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Friday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Saturday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Breakfast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lunch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Snack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dinner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullFeeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
