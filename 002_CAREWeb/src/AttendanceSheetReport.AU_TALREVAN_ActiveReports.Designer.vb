Imports System.ComponentModel
Imports System.Drawing
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_TALREVAN_MonthlySignature
    Inherits GrapeCity.ActiveReports.SectionReport

    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_TALREVAN_MonthlySignature))
        Me.Label10.Style = "font-family: Arial; font-size: 6pt; font-style: italic; font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label10.Text = " Monthly Amount "
        Me.Label10.Top = 2.728!
        Me.Label10.Width = 0.1170001!
        '
        'Label16
        '
        Me.Label16.Angle = 900
        Me.Label16.Height = 0.4673341!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 7.81!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: Arial; font-size: 5pt; font-style: italic; font-weight: normal; text-align: left; vertical-align: middle; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label16.Text = "Monthly Total"
        Me.Label16.Top = 2.618!
        Me.Label16.Width = 0.1230001!
        '
        'Label11
        '
        Me.Label11.Angle = 900
        Me.Label11.Height = 0.5619996!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 7.661!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: Arial; font-size: 6pt; font-style: italic; font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label11.Text = " Weekly Total"
        Me.Label11.Top = 5.094!
        Me.Label11.Width = 0.1229997!
        '
        'Label13
        '
        Me.Label13.Angle = 900
        Me.Label13.Height = 0.4493345!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 7.8!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: Arial; font-size: 5pt; font-style: italic; font-weight: normal; text-align: left; vertical-align: middle; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label13.Text = "Weekly Total"
        Me.Label13.Top = 5.104!
        Me.Label13.Width = 0.1230001!
        '
        'Label524
        '
        Me.Label524.Height = 0.1666667!
        Me.Label524.HyperLink = Nothing
        Me.Label524.Left = 0!
        Me.Label524.Name = "Label524"
        Me.Label524.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label524.Tag = ""
        Me.Label524.Text = "Child care attendance to be completed daily with exact times"
        Me.Label524.Top = 1.90625!
        Me.Label524.Width = 4.375!
        '
        'Box522
        '
        Me.Box522.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box522.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box522.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box522.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box522.Height = 0.4791667!
        Me.Box522.Left = 0!
        Me.Box522.Name = "Box522"
        Me.Box522.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box522.Tag = ""
        Me.Box522.Top = 1.8125!
        Me.Box522.Width = 4.375!
        '
        'Line15
        '
        Me.Line15.Height = 0!
        Me.Line15.Left = 0!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 5.260417!
        Me.Line15.Visible = False
        Me.Line15.Width = 7.65!
        Me.Line15.X1 = 0!
        Me.Line15.X2 = 7.65!
        Me.Line15.Y1 = 5.260417!
        Me.Line15.Y2 = 5.260417!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.9580001!
        Me.LogoImage.Left = 0!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0!
        Me.LogoImage.Visible = False
        Me.LogoImage.Width = 1.469!
        '
        'Box336
        '
        Me.Box336.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box336.Height = 1.083!
        Me.Box336.Left = 0!
        Me.Box336.Name = "Box336"
        Me.Box336.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box336.Tag = ""
        Me.Box336.Top = 9.280667!
        Me.Box336.Width = 8.0!
        '
        'Line34
        '
        Me.Line34.Height = 1.340666!
        Me.Line34.Left = 8.0!
        Me.Line34.LineWeight = 1.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Tag = ""
        Me.Line34.Top = 7.947001!
        Me.Line34.Width = 0!
        Me.Line34.X1 = 8.0!
        Me.Line34.X2 = 8.0!
        Me.Line34.Y1 = 7.947001!
        Me.Line34.Y2 = 9.287667!
        '
        'Shape1
        '
        Me.Shape1.Height = 5.653!
        Me.Shape1.Left = 7.656!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 2.294!
        Me.Shape1.Width = 0.3439997!
        '
        'Line273
        '
        Me.Line273.Height = 0.5!
        Me.Line273.Left = 4.791667!
        Me.Line273.LineWeight = 1.0!
        Me.Line273.Name = "Line273"
        Me.Line273.Tag = ""
        Me.Line273.Top = 2.291667!
        Me.Line273.Width = 0!
        Me.Line273.X1 = 4.791667!
        Me.Line273.X2 = 4.791667!
        Me.Line273.Y1 = 2.291667!
        Me.Line273.Y2 = 2.791667!
        '
        'Box521
        '
        Me.Box521.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box521.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box521.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box521.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box521.Height = 0.5205002!
        Me.Box521.Left = 2.5!
        Me.Box521.Name = "Box521"
        Me.Box521.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box521.Tag = ""
        Me.Box521.Top = 1.292!
        Me.Box521.Width = 1.875!
        '
        'txtProgramDisplayCode
        '
        Me.txtProgramDisplayCode.CanGrow = False
        Me.txtProgramDisplayCode.DataField = "DisplayCode"
        Me.txtProgramDisplayCode.Height = 0.3220001!
        Me.txtProgramDisplayCode.Left = 1.469!
        Me.txtProgramDisplayCode.MultiLine = False
        Me.txtProgramDisplayCode.Name = "txtProgramDisplayCode"
        Me.txtProgramDisplayCode.Style = "background-color: White; color: Black; font-size: 16pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProgramDisplayCode.Tag = ""
        Me.txtProgramDisplayCode.Text = "DisplayCode"
        Me.txtProgramDisplayCode.Top = 0!
        Me.txtProgramDisplayCode.Width = 1.094!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderNameHeader, Me.txtProviderAddress1Header, Me.txttxtProviderCityStateZipHeader})
        Me.ProviderIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.ProviderIDHeader.Height = 5.765944!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtProviderNameHeader
        '
        Me.txtProviderNameHeader.DataField = "ProviderName"
        Me.txtProviderNameHeader.Height = 0.2083333!
        Me.txtProviderNameHeader.Left = 0.5416667!
        Me.txtProviderNameHeader.Name = "txtProviderNameHeader"
        Me.txtProviderNameHeader.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtProviderNameHeader.Tag = ""
        Me.txtProviderNameHeader.Text = "ProviderName"
        Me.txtProviderNameHeader.Top = 0.5833333!
        Me.txtProviderNameHeader.Width = 3.75!
        '
        'txtProviderAddress1Header
        '
        Me.txtProviderAddress1Header.DataField = "Address1"
        Me.txtProviderAddress1Header.Height = 0.25!
        Me.txtProviderAddress1Header.Left = 0.5416667!
        Me.txtProviderAddress1Header.Name = "txtProviderAddress1Header"
        Me.txtProviderAddress1Header.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtProviderAddress1Header.Tag = ""
        Me.txtProviderAddress1Header.Text = "Address1"
        Me.txtProviderAddress1Header.Top = 0.7923611!
        Me.txtProviderAddress1Header.Width = 3.75!
        '
        'txttxtProviderCityStateZipHeader
        '
        Me.txttxtProviderCityStateZipHeader.DataField = "ProviderCityStateZip"
        Me.txttxtProviderCityStateZipHeader.Height = 0.2083333!
        Me.txttxtProviderCityStateZipHeader.Left = 0.5416667!
        Me.txttxtProviderCityStateZipHeader.Name = "txttxtProviderCityStateZipHeader"
        Me.txttxtProviderCityStateZipHeader.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txttxtProviderCityStateZipHeader.Tag = ""
        Me.txttxtProviderCityStateZipHeader.Text = "=FixCityStateZip([City],[State],[ZipCode])"
        Me.txttxtProviderCityStateZipHeader.Top = 1.000694!
        Me.txttxtProviderCityStateZipHeader.Width = 3.75!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'AttendanceSheetIDHeader
        '
        Me.AttendanceSheetIDHeader.DataField = "TimeSheetID"
        Me.AttendanceSheetIDHeader.Height = 0!
        Me.AttendanceSheetIDHeader.Name = "AttendanceSheetIDHeader"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "Holiday31"
        Me.TextBox2.Height = 0.1354167!
        Me.TextBox2.Left = 1.562!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Holiday31"
        Me.TextBox2.Top = 7.812!
        Me.TextBox2.Width = 2.313!
        '
        'AttendanceSheetReport_TALREVAN_MonthlySignature
        '
        oleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\user1.CORP\Desktop\CARE 528 TALREVAN Report.mdb"
        oleDBDataSource1.SQL = "Select * From [qrptTimeSheet_TALREVAN]"
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.015001!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.AttendanceSheetIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label397, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTSCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeSheetID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label501, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label517, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchoolName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchoolTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label519, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label525, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySpecialistExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label543, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label545, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label547, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label549, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label551, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label553, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label554, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label555, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label556, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label558, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label559, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text564, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiv2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label460, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label461, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDisplayCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderNameHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress1Header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txttxtProviderCityStateZipHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
