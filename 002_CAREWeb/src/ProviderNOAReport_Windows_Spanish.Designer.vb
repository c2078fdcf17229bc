<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProviderNOAReport_Windows_Spanish
  Inherits GrapeCity.ActiveReports.SectionReport

  'NOTE: The following procedure is required by the ActiveReports Designer
  'It can be modified using the ActiveReports Designer.
  'Do not modify it using the code editor.
  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderNOAReport_Windows_Spanish))
    Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
    Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label142 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.ScheduleStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Address = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label148 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblRegularSchedule = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblVacationSchedule = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtRegRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblRegularRates = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtVacRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblVacationRates = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtFTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblFT = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtPTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblPT = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtVacRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblVFT = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtVacPTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblVPT = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lnRates = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.lnVRates = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.lblStartTime = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblStopTime = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblDayOfWeek = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lnDayTime = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.lblVStartTime = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblVStopTime = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblVDayOfWeek = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lnVDayTime = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
    Me.txtRegularStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtRegularWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtRegularStopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtVacationStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtVacationWeekDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtVacationStopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
    Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.NotesHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.NotesFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.txtNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.FixedFeeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.FixedFeeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TotalHoursHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.TotalHoursFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.NOAPageHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.NOAPageFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.txtPrintDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ScheduleStart, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Address, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblRegularSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblVacationSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtRegRateType, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblRegularRates, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtVacRateType, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblVacationRates, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFTRate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblFT, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPTRate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPT, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtVacRate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblVFT, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtVacPTRate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblVPT, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblDayOfWeek, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblVStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblVStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblVDayOfWeek, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtRegularStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtRegularWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtRegularStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtVacationStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtVacationWeekDay, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtVacationStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'PageHeader
    '
    Me.PageHeader.BackColor = System.Drawing.Color.White
    Me.PageHeader.Height = 0.0!
    Me.PageHeader.Name = "PageHeader"
    '
    'Label8
    '
    Me.Label8.Height = 0.7083333!
    Me.Label8.HyperLink = Nothing
    Me.Label8.Left = 0.0!
    Me.Label8.Name = "Label8"
    Me.Label8.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 20" &
    "pt; font-style: italic; font-weight: bold; text-align: left"
    Me.Label8.Tag = ""
    Me.Label8.Text = "Notificación de Acción al Proveedor"
    Me.Label8.Top = 0.125!
    Me.Label8.Width = 3.708333!
    '
    'Line11
    '
    Me.Line11.Height = 0.0!
    Me.Line11.Left = 0.0!
    Me.Line11.LineColor = System.Drawing.Color.Silver
    Me.Line11.LineWeight = 2.0!
    Me.Line11.Name = "Line11"
    Me.Line11.Tag = ""
    Me.Line11.Top = 0.04166667!
    Me.Line11.Width = 7.5!
    Me.Line11.X1 = 0.0!
    Me.Line11.X2 = 7.5!
    Me.Line11.Y1 = 0.04166667!
    Me.Line11.Y2 = 0.04166667!
    '
    'ChildName
    '
    Me.ChildName.DataField = "ChildName"
    Me.ChildName.Height = 0.1666667!
    Me.ChildName.Left = 5.125!
    Me.ChildName.Name = "ChildName"
    Me.ChildName.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-cha" &
    "r-set: 1"
    Me.ChildName.Tag = ""
    Me.ChildName.Text = "ChildName"
    Me.ChildName.Top = 0.875!
    Me.ChildName.Width = 2.333333!
    '
    'Label142
    '
    Me.Label142.Height = 0.1875!
    Me.Label142.HyperLink = Nothing
    Me.Label142.Left = 4.083333!
    Me.Label142.Name = "Label142"
    Me.Label142.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
    Me.Label142.Tag = ""
    Me.Label142.Text = "Niño:"
    Me.Label142.Top = 0.875!
    Me.Label142.Width = 1.0!
    '
    'ScheduleStart
    '
    Me.ScheduleStart.DataField = "StartDate"
    Me.ScheduleStart.Height = 0.1666667!
    Me.ScheduleStart.Left = 5.125!
    Me.ScheduleStart.Name = "ScheduleStart"
    Me.ScheduleStart.OutputFormat = "MM/dd/yyyy"
    Me.ScheduleStart.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
    Me.ScheduleStart.Tag = ""
    Me.ScheduleStart.Text = "StartDate"
    Me.ScheduleStart.Top = 1.375!
    Me.ScheduleStart.Width = 0.9166667!
    '
    'Label71
    '
    Me.Label71.Height = 0.1875!
    Me.Label71.HyperLink = Nothing
    Me.Label71.Left = 4.083333!
    Me.Label71.Name = "Label71"
    Me.Label71.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
    Me.Label71.Tag = ""
    Me.Label71.Text = "Comenzando el:"
    Me.Label71.Top = 1.375!
    Me.Label71.Width = 0.9895833!
    '
    'txtScheduleID
    '
    Me.txtScheduleID.DataField = "ScheduleID"
    Me.txtScheduleID.Height = 0.1666667!
    Me.txtScheduleID.Left = 7.0!
    Me.txtScheduleID.Name = "txtScheduleID"
    Me.txtScheduleID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.txtScheduleID.Tag = ""
    Me.txtScheduleID.Text = "ScheduleID"
    Me.txtScheduleID.Top = 0.125!
    Me.txtScheduleID.Width = 0.4583333!
    '
    'Label115
    '
    Me.Label115.Height = 0.1666667!
    Me.Label115.HyperLink = Nothing
    Me.Label115.Left = 6.583333!
    Me.Label115.Name = "Label115"
    Me.Label115.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
    Me.Label115.Tag = ""
    Me.Label115.Text = "ID Hro:"
    Me.Label115.Top = 0.125!
    Me.Label115.Width = 0.4166667!
    '
    'ProviderName
    '
    Me.ProviderName.DataField = "ProviderName"
    Me.ProviderName.Height = 0.15625!
    Me.ProviderName.Left = 0.25!
    Me.ProviderName.Name = "ProviderName"
    Me.ProviderName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
    Me.ProviderName.Tag = ""
    Me.ProviderName.Text = "ProviderName"
    Me.ProviderName.Top = 2.167!
    Me.ProviderName.Width = 2.833333!
    '
    'Address
    '
    Me.Address.DataField = "ProviderAddress"
    Me.Address.Height = 0.1666667!
    Me.Address.Left = 0.25!
    Me.Address.Name = "Address"
    Me.Address.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
    Me.Address.Tag = ""
    Me.Address.Text = "ProviderAddress"
    Me.Address.Top = 2.333!
    Me.Address.Width = 2.833333!
    '
    'txtCityStateZip
    '
    Me.txtCityStateZip.DataField = "ProviderCityStateZip"
    Me.txtCityStateZip.Height = 0.1666667!
    Me.txtCityStateZip.Left = 0.25!
    Me.txtCityStateZip.Name = "txtCityStateZip"
    Me.txtCityStateZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
    Me.txtCityStateZip.Tag = ""
    Me.txtCityStateZip.Text = "ProviderCityStateZip"
    Me.txtCityStateZip.Top = 2.5!
    Me.txtCityStateZip.Width = 2.833333!
    '
    'txtFamilyName
    '
    Me.txtFamilyName.DataField = "FamilyName"
    Me.txtFamilyName.Height = 0.1666667!
    Me.txtFamilyName.Left = 5.125!
    Me.txtFamilyName.Name = "txtFamilyName"
    Me.txtFamilyName.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-ch" &
    "ar-set: 1"
    Me.txtFamilyName.Tag = ""
    Me.txtFamilyName.Text = "FamilyName"
    Me.txtFamilyName.Top = 1.125!
    Me.txtFamilyName.Width = 2.333333!
    '
    'Label141
    '
    Me.Label141.Height = 0.1875!
    Me.Label141.HyperLink = Nothing
    Me.Label141.Left = 4.083333!
    Me.Label141.Name = "Label141"
    Me.Label141.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
    Me.Label141.Tag = ""
    Me.Label141.Text = "Familia:"
    Me.Label141.Top = 1.125!
    Me.Label141.Width = 1.0!
    '
    'txtProviderID
    '
    Me.txtProviderID.DataField = "ProviderID"
    Me.txtProviderID.Height = 0.1666667!
    Me.txtProviderID.Left = 6.166667!
    Me.txtProviderID.Name = "txtProviderID"
    Me.txtProviderID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.txtProviderID.Tag = ""
    Me.txtProviderID.Text = "ProviderID"
    Me.txtProviderID.Top = 0.125!
    Me.txtProviderID.Width = 0.375!
    '
    'Label121
    '
    Me.Label121.Height = 0.1666667!
    Me.Label121.HyperLink = Nothing
    Me.Label121.Left = 5.708!
    Me.Label121.Name = "Label121"
    Me.Label121.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
    Me.Label121.Tag = ""
    Me.Label121.Text = "ID Prog:"
    Me.Label121.Top = 0.125!
    Me.Label121.Width = 0.4586663!
    '
    'txtFamilyID
    '
    Me.txtFamilyID.DataField = "FamilyID"
    Me.txtFamilyID.Height = 0.1666667!
    Me.txtFamilyID.Left = 5.333333!
    Me.txtFamilyID.Name = "txtFamilyID"
    Me.txtFamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.txtFamilyID.Tag = ""
    Me.txtFamilyID.Text = "FamilyID"
    Me.txtFamilyID.Top = 0.125!
    Me.txtFamilyID.Width = 0.375!
    '
    'Label74
    '
    Me.Label74.Height = 0.1666667!
    Me.Label74.HyperLink = Nothing
    Me.Label74.Left = 4.916667!
    Me.Label74.Name = "Label74"
    Me.Label74.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
    Me.Label74.Tag = ""
    Me.Label74.Text = "ID Fam:"
    Me.Label74.Top = 0.125!
    Me.Label74.Width = 0.4166667!
    '
    'txtChildID
    '
    Me.txtChildID.DataField = "ChildID"
    Me.txtChildID.Height = 0.1666667!
    Me.txtChildID.Left = 4.5!
    Me.txtChildID.Name = "txtChildID"
    Me.txtChildID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.txtChildID.Tag = ""
    Me.txtChildID.Text = "ChildID"
    Me.txtChildID.Top = 0.125!
    Me.txtChildID.Width = 0.375!
    '
    'Label119
    '
    Me.Label119.Height = 0.1666667!
    Me.Label119.HyperLink = Nothing
    Me.Label119.Left = 4.052083!
    Me.Label119.Name = "Label119"
    Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
    Me.Label119.Tag = ""
    Me.Label119.Text = "ID Niño:"
    Me.Label119.Top = 0.125!
    Me.Label119.Width = 0.4479167!
    '
    'Label68
    '
    Me.Label68.Height = 0.2083333!
    Me.Label68.HyperLink = Nothing
    Me.Label68.Left = 4.083333!
    Me.Label68.Name = "Label68"
    Me.Label68.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
    Me.Label68.Tag = ""
    Me.Label68.Text = "El cuidado de niños ha sido aprobado para:"
    Me.Label68.Top = 0.625!
    Me.Label68.Width = 3.375!
    '
    'Label148
    '
    Me.Label148.Height = 0.823!
    Me.Label148.HyperLink = Nothing
    Me.Label148.Left = 4.136!
    Me.Label148.Name = "Label148"
    Me.Label148.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
    Me.Label148.Tag = ""
    Me.Label148.Text = "Al aceptar esta notificación, el proveedor certifica que la cuota dada en acuerdo," &
    " no excede la cuota que usted cobraría a familias no subsidiadas por el mismo ho" &
    "rario de cuidado."
    Me.Label148.Top = 1.844!
    Me.Label148.Width = 3.843!
    '
    'txtProviderType
    '
    Me.txtProviderType.DataField = "ProviderType"
    Me.txtProviderType.Height = 0.1666667!
    Me.txtProviderType.Left = 5.083333!
    Me.txtProviderType.Name = "txtProviderType"
    Me.txtProviderType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
    Me.txtProviderType.Tag = ""
    Me.txtProviderType.Text = "ProviderType"
    Me.txtProviderType.Top = 0.375!
    Me.txtProviderType.Width = 2.375!
    '
    'Label151
    '
    Me.Label151.Height = 0.15625!
    Me.Label151.HyperLink = Nothing
    Me.Label151.Left = 4.083333!
    Me.Label151.Name = "Label151"
    Me.Label151.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
    Me.Label151.Tag = ""
    Me.Label151.Text = "Tipo de Proveedor:"
    Me.Label151.Top = 0.375!
    Me.Label151.Width = 0.9583333!
    '
    'lblRegularSchedule
    '
    Me.lblRegularSchedule.Height = 0.2083333!
    Me.lblRegularSchedule.HyperLink = Nothing
    Me.lblRegularSchedule.Left = 0.1356667!
    Me.lblRegularSchedule.Name = "lblRegularSchedule"
    Me.lblRegularSchedule.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
    Me.lblRegularSchedule.Tag = ""
    Me.lblRegularSchedule.Text = "Horario Regular"
    Me.lblRegularSchedule.Top = 2.95!
    Me.lblRegularSchedule.Width = 1.166667!
    '
    'lblVacationSchedule
    '
    Me.lblVacationSchedule.Height = 0.2083333!
    Me.lblVacationSchedule.HyperLink = Nothing
    Me.lblVacationSchedule.Left = 2.760667!
    Me.lblVacationSchedule.Name = "lblVacationSchedule"
    Me.lblVacationSchedule.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
    Me.lblVacationSchedule.Tag = ""
    Me.lblVacationSchedule.Text = "Horario de Vacaciones"
    Me.lblVacationSchedule.Top = 2.95!
    Me.lblVacationSchedule.Width = 1.375!
    '
    'txtRegRateType
    '
    Me.txtRegRateType.DataField = "RegRateType"
    Me.txtRegRateType.Height = 0.1666667!
    Me.txtRegRateType.Left = 1.812667!
    Me.txtRegRateType.Name = "txtRegRateType"
    Me.txtRegRateType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
    Me.txtRegRateType.Tag = ""
    Me.txtRegRateType.Text = "RegRateType"
    Me.txtRegRateType.Top = 2.991667!
    Me.txtRegRateType.Width = 0.9480002!
    '
    'lblRegularRates
    '
    Me.lblRegularRates.Height = 0.2083333!
    Me.lblRegularRates.HyperLink = Nothing
    Me.lblRegularRates.Left = 1.302334!
    Me.lblRegularRates.Name = "lblRegularRates"
    Me.lblRegularRates.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
    Me.lblRegularRates.Tag = ""
    Me.lblRegularRates.Text = "Pago @"
    Me.lblRegularRates.Top = 2.95!
    Me.lblRegularRates.Width = 0.5103331!
    '
    'txtVacRateType
    '
    Me.txtVacRateType.DataField = "VacRateType"
    Me.txtVacRateType.Height = 0.1666667!
    Me.txtVacRateType.Left = 4.677666!
    Me.txtVacRateType.Name = "txtVacRateType"
    Me.txtVacRateType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
    Me.txtVacRateType.Tag = ""
    Me.txtVacRateType.Text = "VacRateType"
    Me.txtVacRateType.Top = 2.991667!
    Me.txtVacRateType.Width = 0.9060001!
    '
    'lblVacationRates
    '
    Me.lblVacationRates.Height = 0.2083333!
    Me.lblVacationRates.HyperLink = Nothing
    Me.lblVacationRates.Left = 4.135666!
    Me.lblVacationRates.Name = "lblVacationRates"
    Me.lblVacationRates.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: left"
    Me.lblVacationRates.Tag = ""
    Me.lblVacationRates.Text = "Pago @"
    Me.lblVacationRates.Top = 2.95!
    Me.lblVacationRates.Width = 0.5420001!
    '
    'txtFTRate
    '
    Me.txtFTRate.DataField = "RegFullTimeRate"
    Me.txtFTRate.Height = 0.1666667!
    Me.txtFTRate.Left = 0.3856667!
    Me.txtFTRate.Name = "txtFTRate"
    Me.txtFTRate.OutputFormat = "$#,##0.00;($#,##0.00)"
    Me.txtFTRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
    Me.txtFTRate.Tag = ""
    Me.txtFTRate.Text = "RegFullTimeRate"
    Me.txtFTRate.Top = 3.2!
    Me.txtFTRate.Width = 0.5416667!
    '
    'lblFT
    '
    Me.lblFT.Height = 0.15625!
    Me.lblFT.HyperLink = Nothing
    Me.lblFT.Left = 0.1556667!
    Me.lblFT.Name = "lblFT"
    Me.lblFT.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; font" &
    "-weight: bold; text-align: left"
    Me.lblFT.Tag = ""
    Me.lblFT.Text = "TC:"
    Me.lblFT.Top = 3.2!
    Me.lblFT.Width = 0.2395833!
    '
    'txtPTRate
    '
    Me.txtPTRate.DataField = "RegPartTimeRate"
    Me.txtPTRate.Height = 0.1666667!
    Me.txtPTRate.Left = 1.594!
    Me.txtPTRate.Name = "txtPTRate"
    Me.txtPTRate.OutputFormat = "$#,##0.00;($#,##0.00)"
    Me.txtPTRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
    Me.txtPTRate.Tag = ""
    Me.txtPTRate.Text = "RegPartTimeRate"
    Me.txtPTRate.Top = 3.2!
    Me.txtPTRate.Width = 0.5416667!
    '
    'lblPT
    '
    Me.lblPT.Height = 0.15625!
    Me.lblPT.HyperLink = Nothing
    Me.lblPT.Left = 1.344!
    Me.lblPT.Name = "lblPT"
    Me.lblPT.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
    Me.lblPT.Tag = ""
    Me.lblPT.Text = "TP:"
    Me.lblPT.Top = 3.2!
    Me.lblPT.Width = 0.2291667!
    '
    'txtVacRate
    '
    Me.txtVacRate.DataField = "VacFullTimeRate"
    Me.txtVacRate.Height = 0.1666667!
    Me.txtVacRate.Left = 3.010667!
    Me.txtVacRate.Name = "txtVacRate"
    Me.txtVacRate.OutputFormat = "$#,##0.00;($#,##0.00)"
    Me.txtVacRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
    Me.txtVacRate.Tag = ""
    Me.txtVacRate.Text = "VacFullTimeRate"
    Me.txtVacRate.Top = 3.2!
    Me.txtVacRate.Width = 0.5409722!
    '
    'lblVFT
    '
    Me.lblVFT.Height = 0.15625!
    Me.lblVFT.HyperLink = Nothing
    Me.lblVFT.Left = 2.760667!
    Me.lblVFT.Name = "lblVFT"
    Me.lblVFT.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; font" &
    "-weight: bold; text-align: left"
    Me.lblVFT.Tag = ""
    Me.lblVFT.Text = "TC:"
    Me.lblVFT.Top = 3.2!
    Me.lblVFT.Width = 0.2395833!
    '
    'txtVacPTRate
    '
    Me.txtVacPTRate.DataField = "VacPartTimeRate"
    Me.txtVacPTRate.Height = 0.1666667!
    Me.txtVacPTRate.Left = 4.385666!
    Me.txtVacPTRate.Name = "txtVacPTRate"
    Me.txtVacPTRate.OutputFormat = "$#,##0.00;($#,##0.00)"
    Me.txtVacPTRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
    Me.txtVacPTRate.Tag = ""
    Me.txtVacPTRate.Text = "VacPartTimeRate"
    Me.txtVacPTRate.Top = 3.2!
    Me.txtVacPTRate.Width = 0.5409722!
    '
    'lblVPT
    '
    Me.lblVPT.Height = 0.15625!
    Me.lblVPT.HyperLink = Nothing
    Me.lblVPT.Left = 4.135666!
    Me.lblVPT.Name = "lblVPT"
    Me.lblVPT.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; font" &
    "-weight: bold; text-align: left"
    Me.lblVPT.Tag = ""
    Me.lblVPT.Text = "TP:"
    Me.lblVPT.Top = 3.2!
    Me.lblVPT.Width = 0.2291667!
    '
    'lnRates
    '
    Me.lnRates.Height = 0.0!
    Me.lnRates.Left = 0.094!
    Me.lnRates.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
    Me.lnRates.LineWeight = 2.0!
    Me.lnRates.Name = "lnRates"
    Me.lnRates.Tag = ""
    Me.lnRates.Top = 3.366667!
    Me.lnRates.Width = 2.510417!
    Me.lnRates.X1 = 0.094!
    Me.lnRates.X2 = 2.604417!
    Me.lnRates.Y1 = 3.366667!
    Me.lnRates.Y2 = 3.366667!
    '
    'lnVRates
    '
    Me.lnVRates.Height = 0.0!
    Me.lnVRates.Left = 2.760667!
    Me.lnVRates.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
    Me.lnVRates.LineWeight = 2.0!
    Me.lnVRates.Name = "lnVRates"
    Me.lnVRates.Tag = ""
    Me.lnVRates.Top = 3.366667!
    Me.lnVRates.Width = 2.510416!
    Me.lnVRates.X1 = 2.760667!
    Me.lnVRates.X2 = 5.271083!
    Me.lnVRates.Y1 = 3.366667!
    Me.lnVRates.Y2 = 3.366667!
    '
    'lblStartTime
    '
    Me.lblStartTime.Height = 0.15625!
    Me.lblStartTime.HyperLink = Nothing
    Me.lblStartTime.Left = 1.177334!
    Me.lblStartTime.Name = "lblStartTime"
    Me.lblStartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
    Me.lblStartTime.Tag = ""
    Me.lblStartTime.Text = "Entrada"
    Me.lblStartTime.Top = 3.408333!
    Me.lblStartTime.Width = 0.6354167!
    '
    'lblStopTime
    '
    Me.lblStopTime.Height = 0.15625!
    Me.lblStopTime.HyperLink = Nothing
    Me.lblStopTime.Left = 1.885667!
    Me.lblStopTime.Name = "lblStopTime"
    Me.lblStopTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
    Me.lblStopTime.Tag = ""
    Me.lblStopTime.Text = "Salida"
    Me.lblStopTime.Top = 3.408333!
    Me.lblStopTime.Width = 0.6666667!
    '
    'lblDayOfWeek
    '
    Me.lblDayOfWeek.Height = 0.15625!
    Me.lblDayOfWeek.HyperLink = Nothing
    Me.lblDayOfWeek.Left = 0.1773334!
    Me.lblDayOfWeek.Name = "lblDayOfWeek"
    Me.lblDayOfWeek.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
    Me.lblDayOfWeek.Tag = ""
    Me.lblDayOfWeek.Text = "Día de la Semana"
    Me.lblDayOfWeek.Top = 3.408333!
    Me.lblDayOfWeek.Width = 0.9479167!
    '
    'lnDayTime
    '
    Me.lnDayTime.Height = 0.0!
    Me.lnDayTime.Left = 0.1356667!
    Me.lnDayTime.LineColor = System.Drawing.Color.Navy
    Me.lnDayTime.LineWeight = 0.0!
    Me.lnDayTime.Name = "lnDayTime"
    Me.lnDayTime.Tag = ""
    Me.lnDayTime.Top = 3.575!
    Me.lnDayTime.Width = 2.46875!
    Me.lnDayTime.X1 = 0.1356667!
    Me.lnDayTime.X2 = 2.604417!
    Me.lnDayTime.Y1 = 3.575!
    Me.lnDayTime.Y2 = 3.575!
    '
    'lblVStartTime
    '
    Me.lblVStartTime.Height = 0.15625!
    Me.lblVStartTime.HyperLink = Nothing
    Me.lblVStartTime.Left = 3.854417!
    Me.lblVStartTime.Name = "lblVStartTime"
    Me.lblVStartTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
    Me.lblVStartTime.Tag = ""
    Me.lblVStartTime.Text = "Entrada"
    Me.lblVStartTime.Top = 3.408333!
    Me.lblVStartTime.Width = 0.6354167!
    '
    'lblVStopTime
    '
    Me.lblVStopTime.Height = 0.15625!
    Me.lblVStopTime.HyperLink = Nothing
    Me.lblVStopTime.Left = 4.562749!
    Me.lblVStopTime.Name = "lblVStopTime"
    Me.lblVStopTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
    Me.lblVStopTime.Tag = ""
    Me.lblVStopTime.Text = "Salida"
    Me.lblVStopTime.Top = 3.408333!
    Me.lblVStopTime.Width = 0.6666667!
    '
    'lblVDayOfWeek
    '
    Me.lblVDayOfWeek.Height = 0.15625!
    Me.lblVDayOfWeek.HyperLink = Nothing
    Me.lblVDayOfWeek.Left = 2.854417!
    Me.lblVDayOfWeek.Name = "lblVDayOfWeek"
    Me.lblVDayOfWeek.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
    Me.lblVDayOfWeek.Tag = ""
    Me.lblVDayOfWeek.Text = "Día de la Semana"
    Me.lblVDayOfWeek.Top = 3.408333!
    Me.lblVDayOfWeek.Width = 0.9479167!
    '
    'lnVDayTime
    '
    Me.lnVDayTime.Height = 0.0!
    Me.lnVDayTime.Left = 2.854417!
    Me.lnVDayTime.LineColor = System.Drawing.Color.Navy
    Me.lnVDayTime.LineWeight = 0.0!
    Me.lnVDayTime.Name = "lnVDayTime"
    Me.lnVDayTime.Tag = ""
    Me.lnVDayTime.Top = 3.575!
    Me.lnVDayTime.Width = 2.468749!
    Me.lnVDayTime.X1 = 2.854417!
    Me.lnVDayTime.X2 = 5.323166!
    Me.lnVDayTime.Y1 = 3.575!
    Me.lnVDayTime.Y2 = 3.575!
    '
    'Detail
    '
    Me.Detail.BackColor = System.Drawing.Color.White
    Me.Detail.CanShrink = True
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtRegularStartTime, Me.txtRegularWeekDay, Me.txtRegularStopTime, Me.txtVacationStartTime, Me.txtVacationWeekDay, Me.txtVacationStopTime})
    Me.Detail.Height = 0.1666667!
    Me.Detail.KeepTogether = True
    Me.Detail.Name = "Detail"
    '
    'txtRegularStartTime
    '
    Me.txtRegularStartTime.DataField = "RegularStartTime"
    Me.txtRegularStartTime.Height = 0.1666667!
    Me.txtRegularStartTime.Left = 1.083333!
    Me.txtRegularStartTime.Name = "txtRegularStartTime"
    Me.txtRegularStartTime.OutputFormat = "h:mm tt"
    Me.txtRegularStartTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; ddo-char-set: 1"
    Me.txtRegularStartTime.Tag = ""
    Me.txtRegularStartTime.Text = "RegularStartTime"
    Me.txtRegularStartTime.Top = 0.0!
    Me.txtRegularStartTime.Width = 0.7083333!
    '
    'txtRegularWeekDay
    '
    Me.txtRegularWeekDay.DataField = "RegularWeekDay"
    Me.txtRegularWeekDay.Height = 0.1666667!
    Me.txtRegularWeekDay.Left = 0.1666667!
    Me.txtRegularWeekDay.Name = "txtRegularWeekDay"
    Me.txtRegularWeekDay.Style = "background-color: White; color: Navy; font-size: 8pt; font-style: italic; font-w" &
    "eight: bold; text-align: left"
    Me.txtRegularWeekDay.Tag = ""
    Me.txtRegularWeekDay.Text = "RegularWeekDay"
    Me.txtRegularWeekDay.Top = 0.0!
    Me.txtRegularWeekDay.Width = 0.9166667!
    '
    'txtRegularStopTime
    '
    Me.txtRegularStopTime.DataField = "RegularStopTime"
    Me.txtRegularStopTime.Height = 0.1666667!
    Me.txtRegularStopTime.Left = 1.833333!
    Me.txtRegularStopTime.Name = "txtRegularStopTime"
    Me.txtRegularStopTime.OutputFormat = "h:mm tt"
    Me.txtRegularStopTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; ddo-char-set: 1"
    Me.txtRegularStopTime.Tag = ""
    Me.txtRegularStopTime.Text = "RegularStopTime"
    Me.txtRegularStopTime.Top = 0.0!
    Me.txtRegularStopTime.Width = 0.7083333!
    '
    'txtVacationStartTime
    '
    Me.txtVacationStartTime.DataField = "VacationStartTime"
    Me.txtVacationStartTime.Height = 0.1666667!
    Me.txtVacationStartTime.Left = 3.802083!
    Me.txtVacationStartTime.Name = "txtVacationStartTime"
    Me.txtVacationStartTime.OutputFormat = "h:mm tt"
    Me.txtVacationStartTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; ddo-char-set: 1"
    Me.txtVacationStartTime.Tag = ""
    Me.txtVacationStartTime.Text = "VacationStartTime"
    Me.txtVacationStartTime.Top = 0.0!
    Me.txtVacationStartTime.Width = 0.7083333!
    '
    'txtVacationWeekDay
    '
    Me.txtVacationWeekDay.DataField = "VacationWeekDay"
    Me.txtVacationWeekDay.Height = 0.1666667!
    Me.txtVacationWeekDay.Left = 2.885417!
    Me.txtVacationWeekDay.Name = "txtVacationWeekDay"
    Me.txtVacationWeekDay.Style = "background-color: White; color: Navy; font-size: 8pt; font-style: italic; font-w" &
    "eight: bold; text-align: left"
    Me.txtVacationWeekDay.Tag = ""
    Me.txtVacationWeekDay.Text = "VacationWeekDay"
    Me.txtVacationWeekDay.Top = 0.0!
    Me.txtVacationWeekDay.Width = 0.9166667!
    '
    'txtVacationStopTime
    '
    Me.txtVacationStopTime.DataField = "VacationStopTime"
    Me.txtVacationStopTime.Height = 0.1666667!
    Me.txtVacationStopTime.Left = 4.552083!
    Me.txtVacationStopTime.Name = "txtVacationStopTime"
    Me.txtVacationStopTime.OutputFormat = "h:mm tt"
    Me.txtVacationStopTime.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; ddo-char-set: 1"
    Me.txtVacationStopTime.Tag = ""
    Me.txtVacationStopTime.Text = "VacationStopTime"
    Me.txtVacationStopTime.Top = 0.0!
    Me.txtVacationStopTime.Width = 0.7083333!
    '
    'PageFooter
    '
    Me.PageFooter.BackColor = System.Drawing.Color.White
    Me.PageFooter.Height = 0.0!
    Me.PageFooter.Name = "PageFooter"
    '
    'Label86
    '
    Me.Label86.Height = 0.8333333!
    Me.Label86.HyperLink = Nothing
    Me.Label86.Left = 0.0!
    Me.Label86.Name = "Label86"
    Me.Label86.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
    Me.Label86.Tag = ""
    Me.Label86.Text = resources.GetString("Label86.Text")
    Me.Label86.Top = 0.375!
    Me.Label86.Width = 6.34375!
    '
    'Label107
    '
    Me.Label107.Height = 0.25!
    Me.Label107.HyperLink = Nothing
    Me.Label107.Left = 0.0!
    Me.Label107.Name = "Label107"
    Me.Label107.Style = "color: Navy; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
    Me.Label107.Tag = ""
    Me.Label107.Text = " FIRMA__________________________________________________________________________ FECHA ____________________"
    Me.Label107.Top = 0.04166667!
    Me.Label107.Width = 7.458333!
    '
    'txtEffectiveDate
    '
    Me.txtEffectiveDate.DataField = "EffectiveDate"
    Me.txtEffectiveDate.Height = 0.1666667!
    Me.txtEffectiveDate.Left = 0.875!
    Me.txtEffectiveDate.Name = "txtEffectiveDate"
    Me.txtEffectiveDate.OutputFormat = "MM/dd/yyyy"
    Me.txtEffectiveDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
    Me.txtEffectiveDate.Tag = ""
    Me.txtEffectiveDate.Text = "EffectiveDate"
    Me.txtEffectiveDate.Top = 1.25!
    Me.txtEffectiveDate.Width = 1.083333!
    '
    'Label168
    '
    Me.Label168.Height = 0.1666667!
    Me.Label168.HyperLink = Nothing
    Me.Label168.Left = 0.04166667!
    Me.Label168.Name = "Label168"
    Me.Label168.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
    Me.Label168.Tag = ""
    Me.Label168.Text = "Fecha Efectiva:"
    Me.Label168.Top = 1.25!
    Me.Label168.Width = 0.7916667!
    '
    'Label169
    '
    Me.Label169.Height = 0.1666667!
    Me.Label169.HyperLink = Nothing
    Me.Label169.Left = 5.708333!
    Me.Label169.Name = "Label169"
    Me.Label169.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
    Me.Label169.Tag = ""
    Me.Label169.Text = "Fecha de Impresión:"
    Me.Label169.Top = 1.25!
    Me.Label169.Width = 0.9895833!
    '
    'NotesHeader
    '
    Me.NotesHeader.Height = 0.0!
    Me.NotesHeader.Name = "NotesHeader"
    '
    'NotesFooter
    '
    Me.NotesFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNotes})
    Me.NotesFooter.Height = 0.26!
    Me.NotesFooter.Name = "NotesFooter"
    '
    'txtNotes
    '
    Me.txtNotes.CanShrink = True
    Me.txtNotes.DataField = "Notes"
    Me.txtNotes.Height = 0.166!
    Me.txtNotes.Left = 0.0!
    Me.txtNotes.Name = "txtNotes"
    Me.txtNotes.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
    Me.txtNotes.Tag = ""
    Me.txtNotes.Text = "Notes"
    Me.txtNotes.Top = 0.0417!
    Me.txtNotes.Width = 7.5!
    '
    'FixedFeeHeader
    '
    Me.FixedFeeHeader.Height = 0.0!
    Me.FixedFeeHeader.Name = "FixedFeeHeader"
    '
    'FixedFeeFooter
    '
    Me.FixedFeeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Line1, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.Label4})
    Me.FixedFeeFooter.Height = 0.7!
    Me.FixedFeeFooter.Name = "FixedFeeFooter"
    '
    'Label1
    '
    Me.Label1.Height = 0.1667!
    Me.Label1.HyperLink = Nothing
    Me.Label1.Left = 0.0!
    Me.Label1.Name = "Label1"
    Me.Label1.Style = "font-size: 8pt; ddo-char-set: 1"
    Me.Label1.Text = "Descripción de Rígidas Cuotas"
    Me.Label1.Top = 0.0!
    Me.Label1.Width = 2.125!
    '
    'Label2
    '
    Me.Label2.Height = 0.167!
    Me.Label2.HyperLink = Nothing
    Me.Label2.Left = 2.5!
    Me.Label2.Name = "Label2"
    Me.Label2.Style = "font-size: 8pt; text-align: right; ddo-char-set: 1"
    Me.Label2.Text = " Fechas de Cuota"
    Me.Label2.Top = 1.117587E-08!
    Me.Label2.Width = 1.01!
    '
    'Label3
    '
    Me.Label3.Height = 0.167!
    Me.Label3.HyperLink = Nothing
    Me.Label3.Left = 3.51!
    Me.Label3.Name = "Label3"
    Me.Label3.Style = "font-size: 8pt; text-align: right; ddo-char-set: 1"
    Me.Label3.Text = "Cantidad de Cuota"
    Me.Label3.Top = 1.117587E-08!
    Me.Label3.Width = 0.99!
    '
    'Line1
    '
    Me.Line1.Height = 0.0!
    Me.Line1.Left = 0.0!
    Me.Line1.LineWeight = 1.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 0.167!
    Me.Line1.Width = 4.5!
    Me.Line1.X1 = 0.0!
    Me.Line1.X2 = 4.5!
    Me.Line1.Y1 = 0.167!
    Me.Line1.Y2 = 0.167!
    '
    'TextBox1
    '
    Me.TextBox1.DataField = "FeeDescription"
    Me.TextBox1.Height = 0.1667!
    Me.TextBox1.Left = 0.0!
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Style = "font-size: 8pt; ddo-char-set: 1"
    Me.TextBox1.Text = "FeeDescription"
    Me.TextBox1.Top = 0.219!
    Me.TextBox1.Width = 2.5!
    '
    'TextBox2
    '
    Me.TextBox2.DataField = "FeeDate"
    Me.TextBox2.Height = 0.1667!
    Me.TextBox2.Left = 2.5!
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.OutputFormat = "M/d/yyyy"
    Me.TextBox2.Style = "font-size: 8pt; text-align: right; ddo-char-set: 1"
    Me.TextBox2.Text = "FeeDate"
    Me.TextBox2.Top = 0.219!
    Me.TextBox2.Width = 1.01!
    '
    'TextBox3
    '
    Me.TextBox3.DataField = "FeeAmount"
    Me.TextBox3.Height = 0.1667!
    Me.TextBox3.Left = 3.51!
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.OutputFormat = "$#,##0.00;($#,##0.00)"
    Me.TextBox3.Style = "font-size: 8pt; text-align: right; ddo-char-set: 1"
    Me.TextBox3.Text = "FeeAmount"
    Me.TextBox3.Top = 0.219!
    Me.TextBox3.Width = 0.99!
    '
    'TextBox4
    '
    Me.TextBox4.DataField = "FeeTotal"
    Me.TextBox4.Height = 0.1667!
    Me.TextBox4.Left = 3.51!
    Me.TextBox4.Name = "TextBox4"
    Me.TextBox4.OutputFormat = "$#,##0.00;($#,##0.00)"
    Me.TextBox4.Style = "font-size: 8pt; text-align: right; ddo-char-set: 1"
    Me.TextBox4.Text = "FeeTotal"
    Me.TextBox4.Top = 0.4482!
    Me.TextBox4.Width = 0.99!
    '
    'Label4
    '
    Me.Label4.Height = 0.167!
    Me.Label4.HyperLink = Nothing
    Me.Label4.Left = 2.5!
    Me.Label4.Name = "Label4"
    Me.Label4.Style = "font-size: 8pt; text-align: right; ddo-char-set: 1"
    Me.Label4.Text = " Total de Cuota"
    Me.Label4.Top = 0.4482!
    Me.Label4.Width = 1.01!
    '
    'TotalHoursHeader
    '
    Me.TotalHoursHeader.Height = 0.0!
    Me.TotalHoursHeader.Name = "TotalHoursHeader"
    '
    'TotalHoursFooter
    '
    Me.TotalHoursFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.Label5, Me.Label6, Me.TextBox5, Me.TextBox6, Me.Line2})
    Me.TotalHoursFooter.Height = 0.323!
    Me.TotalHoursFooter.Name = "TotalHoursFooter"
    '
    'Line3
    '
    Me.Line3.Height = 0.0!
    Me.Line3.Left = 0.083!
    Me.Line3.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
    Me.Line3.LineWeight = 2.0!
    Me.Line3.Name = "Line3"
    Me.Line3.Tag = ""
    Me.Line3.Top = 0.0!
    Me.Line3.Width = 2.510417!
    Me.Line3.X1 = 0.083!
    Me.Line3.X2 = 2.593417!
    Me.Line3.Y1 = 0.0!
    Me.Line3.Y2 = 0.0!
    '
    'Label5
    '
    Me.Label5.Height = 0.1666667!
    Me.Label5.HyperLink = Nothing
    Me.Label5.Left = 0.125!
    Me.Label5.Name = "Label5"
    Me.Label5.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
    Me.Label5.Tag = ""
    Me.Label5.Text = "Horas en Total:"
    Me.Label5.Top = 0.083!
    Me.Label5.Width = 0.99!
    '
    'Label6
    '
    Me.Label6.Height = 0.1666667!
    Me.Label6.HyperLink = Nothing
    Me.Label6.Left = 2.958001!
    Me.Label6.Name = "Label6"
    Me.Label6.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fon" &
    "t-weight: bold; text-align: left"
    Me.Label6.Tag = ""
    Me.Label6.Text = "Horas en Total:"
    Me.Label6.Top = 0.083!
    Me.Label6.Width = 0.99!
    '
    'TextBox5
    '
    Me.TextBox5.DataField = "RegWeeklyHours"
    Me.TextBox5.Height = 0.1666667!
    Me.TextBox5.Left = 1.833!
    Me.TextBox5.Name = "TextBox5"
    Me.TextBox5.OutputFormat = "#,##0.00"
    Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
    Me.TextBox5.Tag = ""
    Me.TextBox5.Text = "RegWeeklyHours"
    Me.TextBox5.Top = 0.083!
    Me.TextBox5.Width = 0.7083333!
    '
    'TextBox6
    '
    Me.TextBox6.DataField = "VacWeeklyHours"
    Me.TextBox6.Height = 0.1666667!
    Me.TextBox6.Left = 4.667!
    Me.TextBox6.Name = "TextBox6"
    Me.TextBox6.OutputFormat = "#,##0.00"
    Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
    Me.TextBox6.Tag = ""
    Me.TextBox6.Text = "VacWeeklyHours"
    Me.TextBox6.Top = 0.083!
    Me.TextBox6.Width = 0.7083333!
    '
    'Line2
    '
    Me.Line2.Height = 0.0!
    Me.Line2.Left = 2.906!
    Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
    Me.Line2.LineWeight = 2.0!
    Me.Line2.Name = "Line2"
    Me.Line2.Tag = ""
    Me.Line2.Top = 0.0!
    Me.Line2.Width = 2.510417!
    Me.Line2.X1 = 2.906!
    Me.Line2.X2 = 5.416417!
    Me.Line2.Y1 = 0.0!
    Me.Line2.Y2 = 0.0!
    '
    'NOAPageHeader
    '
    Me.NOAPageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.Line11, Me.ChildName, Me.Label142, Me.ScheduleStart, Me.Label71, Me.txtScheduleID, Me.Label115, Me.ProviderName, Me.Address, Me.txtCityStateZip, Me.txtFamilyName, Me.Label141, Me.txtProviderID, Me.Label121, Me.txtFamilyID, Me.Label74, Me.txtChildID, Me.Label119, Me.Label68, Me.Label148, Me.txtProviderType, Me.Label151, Me.lblRegularSchedule, Me.lblVacationSchedule, Me.txtRegRateType, Me.lblRegularRates, Me.txtVacRateType, Me.lblVacationRates, Me.txtFTRate, Me.lblFT, Me.txtPTRate, Me.lblPT, Me.txtVacRate, Me.lblVFT, Me.txtVacPTRate, Me.lblVPT, Me.lnRates, Me.lnVRates, Me.lblStartTime, Me.lblStopTime, Me.lblDayOfWeek, Me.lnDayTime, Me.lblVStartTime, Me.lblVStopTime, Me.lblVDayOfWeek, Me.lnVDayTime})
    Me.NOAPageHeader.Height = 3.575!
    Me.NOAPageHeader.Name = "NOAPageHeader"
    Me.NOAPageHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
    '
    'NOAPageFooter
    '
    Me.NOAPageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label107, Me.txtEffectiveDate, Me.Label168, Me.Label169, Me.Label86, Me.txtPrintDate})
    Me.NOAPageFooter.Height = 1.417!
    Me.NOAPageFooter.Name = "NOAPageFooter"
    Me.NOAPageFooter.PrintAtBottom = True
    '
    'txtPrintDate
    '
    Me.txtPrintDate.DataField = "PrintDate"
    Me.txtPrintDate.Height = 0.1669167!
    Me.txtPrintDate.Left = 6.698!
    Me.txtPrintDate.Name = "txtPrintDate"
    Me.txtPrintDate.OutputFormat = "M/d/yyyy"
    Me.txtPrintDate.Style = "font-size: 8pt; ddo-char-set: 1"
    Me.txtPrintDate.Text = "PrintDate"
    Me.txtPrintDate.Top = 1.25!
    Me.txtPrintDate.Width = 0.708!
    '
    'ProviderNOAReport_Windows_Spanish
    '
    OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18p1).mdb"
    OleDBDataSource1.SQL = "Select * from [qrptProviderNOA]"
    Me.DataSource = OleDBDataSource1
    Me.PageSettings.Margins.Left = 0.5!
    Me.PageSettings.Margins.Right = 0.5!
    Me.PageSettings.PaperHeight = 11.0!
    Me.PageSettings.PaperWidth = 8.5!
    Me.PrintWidth = 8.09375!
    Me.Script = resources.GetString("$this.Script")
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.NOAPageHeader)
    Me.Sections.Add(Me.NotesHeader)
    Me.Sections.Add(Me.FixedFeeHeader)
    Me.Sections.Add(Me.TotalHoursHeader)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.TotalHoursFooter)
    Me.Sections.Add(Me.FixedFeeFooter)
    Me.Sections.Add(Me.NotesFooter)
    Me.Sections.Add(Me.NOAPageFooter)
    Me.Sections.Add(Me.PageFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; col" &
          "or: Black; ddo-char-set: 204", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
    CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ScheduleStart, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Address, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblRegularSchedule, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblVacationSchedule, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtRegRateType, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblRegularRates, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtVacRateType, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblVacationRates, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtFTRate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblFT, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPTRate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPT, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtVacRate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblVFT, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtVacPTRate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblVPT, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblStartTime, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblStopTime, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblDayOfWeek, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblVStartTime, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblVStopTime, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblVDayOfWeek, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtRegularStartTime, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtRegularWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtRegularStopTime, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtVacationStartTime, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtVacationWeekDay, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtVacationStopTime, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Friend WithEvents txtRegularStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtRegularWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtRegularStopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtVacationStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtVacationWeekDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtVacationStopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label142 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents ScheduleStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label115 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Address As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label148 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents lblRegularSchedule As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents lblVacationSchedule As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtRegRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents lblRegularRates As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtVacRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents lblVacationRates As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtFTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents lblFT As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtPTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents lblPT As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtVacRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents lblVFT As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtVacPTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents lblVPT As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents lnRates As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents lnVRates As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents lblStartTime As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents lblStopTime As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents lblDayOfWeek As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents lnDayTime As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents lblVStartTime As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents lblVStopTime As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents lblVDayOfWeek As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents lnVDayTime As GrapeCity.ActiveReports.SectionReportModel.Line
  Friend WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents NotesHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents NotesFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents FixedFeeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents FixedFeeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents TotalHoursHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents TotalHoursFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents txtNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents NOAPageHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents NOAPageFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents txtPrintDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
