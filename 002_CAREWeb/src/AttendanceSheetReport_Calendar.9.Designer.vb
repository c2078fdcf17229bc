Imports System.ComponentModel
Imports System.Drawing

Partial Public Class AttendanceSheetReport_Calendar
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_Calendar))
        '
        'lblPeriod
        '
        Me.lblPeriod.Top = 0.4166667!
        Me.lblPeriod.Width = 1.208333!
        '
        'Label143
        '
        Me.Label143.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Height = 0.75!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 0.0!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label143.Tag = ""
        Me.Label143.Text = "LOGO"
        Me.Label143.Top = 0.2083333!
        Me.Label143.Visible = False
        Me.Label143.Width = 1.0!
        '
        'txtPeriodStart
        '
        Me.txtPeriodStart.Height = 0.2083333!
        Me.txtPeriodStart.Left = 9.041667!
        Me.txtPeriodStart.Name = "txtPeriodStart"
        Me.txtPeriodStart.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtPeriodStart.Tag = ""
        Me.txtPeriodStart.Text = Nothing
        Me.txtPeriodStart.Top = 0.4166667!
        Me.txtPeriodStart.Width = 1.416667!
        '
        'txtPeriodStop
        '
        Me.txtPeriodStop.Height = 0.2083333!
        Me.txtPeriodStop.Left = 9.041667!
        Me.txtPeriodStop.Name = "txtPeriodStop"
        Me.txtPeriodStop.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtPeriodStop.Tag = ""
        Me.txtPeriodStop.Text = Nothing
        Me.txtPeriodStop.Top = 0.625!
        Me.txtPeriodStop.Width = 1.416667!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderNameSlip, Me.txtProviderAddressSlip, Me.txtProviderCityStateZipSlip})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 1.875!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Visible = False
        '
        'txtProviderNameSlip
        '
        Me.txtProviderNameSlip.Height = 0.2083333!
        Me.txtProviderNameSlip.Left = 0.5!
        Me.txtProviderNameSlip.Name = "txtProviderNameSlip"
        Me.txtProviderNameSlip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtProviderNameSlip.Tag = ""
        Me.txtProviderNameSlip.Text = Nothing
        Me.txtProviderNameSlip.Top = 0.4583333!
        Me.txtProviderNameSlip.Width = 3.75!
        '
        'txtProviderAddressSlip
        '
        Me.txtProviderAddressSlip.Height = 0.25!
        Me.txtProviderAddressSlip.Left = 0.5!
        Me.txtProviderAddressSlip.Name = "txtProviderAddressSlip"
        Me.txtProviderAddressSlip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtProviderAddressSlip.Tag = ""
        Me.txtProviderAddressSlip.Text = Nothing
        Me.txtProviderAddressSlip.Top = 0.6666667!
        Me.txtProviderAddressSlip.Width = 3.75!
        '
        'txtProviderCityStateZipSlip
        '
        Me.txtProviderCityStateZipSlip.Height = 0.2083333!
        Me.txtProviderCityStateZipSlip.Left = 0.5!
        Me.txtProviderCityStateZipSlip.Name = "txtProviderCityStateZipSlip"
        Me.txtProviderCityStateZipSlip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtProviderCityStateZipSlip.Tag = ""
        Me.txtProviderCityStateZipSlip.Text = Nothing
        Me.txtProviderCityStateZipSlip.Top = 0.875!
        Me.txtProviderCityStateZipSlip.Width = 3.75!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'AttendanceSheetReport_Calendar
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERe" &
    "ports2000.mdb"
        OleDBDataSource1.SQL = "Select * from []"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.325!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
    "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "He" &
    "ading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubHoursReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubHoursVac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvRateReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvRateVac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtActualHoursReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtActualHoursVac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjHoursReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjHoursVac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeC7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursC7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeD2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeD3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeD4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeD5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeD6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeD7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursD2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursD3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursD4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursD5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursD6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursD7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeE2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeE3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeE4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeE5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeE6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeE7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursE2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursE3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursE4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursE5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursE6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursE7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeF4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeF5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeF6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangeF7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursF4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursF5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursF6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoursF7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSunday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMonday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTuesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWednesday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblThursday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFriday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSaturday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayF4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayF5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayF6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayF7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayE2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayE3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayE4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayE5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayE6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayE7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayD2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayD3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayD4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayD5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayD6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayD7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayC7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeC7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeD2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeD3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeD4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeD5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeD6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeD7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeE2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeE3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeE4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeE5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeE6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeE7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeF4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeF5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeF6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeF7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPeriodStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPeriodStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderNameSlip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddressSlip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZipSlip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
