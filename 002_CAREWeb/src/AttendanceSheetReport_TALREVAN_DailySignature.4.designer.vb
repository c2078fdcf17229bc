Partial Public Class AttendanceSheetReport_TALREVAN_DailySignature
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_TALREVAN_DailySignature))
        Me.Line526.Tag = ""
        Me.Line526.Top = CType(7.938!, Single)
        Me.Line526.Width = CType(8.0!, Single)
        Me.Line526.X1 = 0.0!
        Me.Line526.X2 = 8.0!
        Me.Line526.Y1 = 7.938!
        Me.Line526.Y2 = 7.938!
        Me.Label13.Angle = 900
        Me.Label13.Height = CType(0.4493344!, Single)
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = CType(7.816!, Single)
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: Arial; font-size: 5pt; font-style: italic; font-weight: normal; text-" &
    "align: left; vertical-align: middle; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label13.Text = " Weekly Total"
        Me.Label13.Top = CType(5.125!, Single)
        Me.Label13.Width = CType(0.1230001!, Single)
        Me.Label20.Height = CType(0.1186668!, Single)
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = CType(0.342!, Single)
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 0"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Report specific reason of absence on the line corresponding to date in question"
        Me.Label20.Top = CType(2.02!, Single)
        Me.Label20.Width = CType(3.981!, Single)
        Me.LogoImage.Height = CType(0.9580001!, Single)
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = CType(0.08299994!, Single)
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = CType(0.0!, Single)
        Me.LogoImage.Visible = False
        Me.LogoImage.Width = CType(1.875!, Single)
        Me.Line190.Height = CType(0.0004997253!, Single)
        Me.Line190.Left = CType(0.0!, Single)
        Me.Line190.LineWeight = 1.0!
        Me.Line190.Name = "Line190"
        Me.Line190.Tag = ""
        Me.Line190.Top = CType(5.957167!, Single)
        Me.Line190.Width = CType(7.667667!, Single)
        Me.Line190.X1 = 0.0!
        Me.Line190.X2 = 7.667667!
        Me.Line190.Y1 = 5.957667!
        Me.Line190.Y2 = 5.957167!
        Me.lblHoliday11.DataField = "Holiday11"
        Me.lblHoliday11.Height = CType(0.1354167!, Single)
        Me.lblHoliday11.Left = CType(2.625!, Single)
        Me.lblHoliday11.Name = "lblHoliday11"
        Me.lblHoliday11.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.lblHoliday11.Tag = ""
        Me.lblHoliday11.Text = "Holiday11"
        Me.lblHoliday11.Top = CType(4.457!, Single)
        Me.lblHoliday11.Width = CType(2.541!, Single)
        Me.Line383.Height = CType(0.001999974!, Single)
        Me.Line383.Left = CType(6.667!, Single)
        Me.Line383.LineWeight = 1.0!
        Me.Line383.Name = "Line383"
        Me.Line383.Tag = ""
        Me.Line383.Top = CType(0.7690001!, Single)
        Me.Line383.Width = CType(1.333!, Single)
        Me.Line383.X1 = 6.667!
        Me.Line383.X2 = 8.0!
        Me.Line383.Y1 = 0.7690001!
        Me.Line383.Y2 = 0.7710001!
        Me.Box522.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box522.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box522.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box522.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box522.Height = CType(0.4791667!, Single)
        Me.Box522.Left = CType(0.0!, Single)
        Me.Box522.Name = "Box522"
        Me.Box522.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box522.Tag = ""
        Me.Box522.Top = CType(1.8125!, Single)
        Me.Box522.Width = CType(4.375!, Single)
        Me.Week_29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_29.Height = CType(0.1419998!, Single)
        Me.Week_29.Left = CType(6.242!, Single)
        Me.Week_29.Name = "Week_29"
        Me.Week_29.Text = Nothing
        Me.Week_29.Top = CType(7.462!, Single)
        Me.Week_29.Visible = False
        Me.Week_29.Width = CType(1.423!, Single)
        Me.Week_28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_28.Height = CType(0.1449996!, Single)
        Me.Week_28.Left = CType(6.242!, Single)
        Me.Week_28.Name = "Week_28"
        Me.Week_28.Text = Nothing
        Me.Week_28.Top = CType(7.292!, Single)
        Me.Week_28.Visible = False
        Me.Week_28.Width = CType(1.423!, Single)
        Me.Week_27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_27.Height = CType(0.1449995!, Single)
        Me.Week_27.Left = CType(6.242!, Single)
        Me.Week_27.Name = "Week_27"
        Me.Week_27.Text = Nothing
        Me.Week_27.Top = CType(7.125!, Single)
        Me.Week_27.Visible = False
        Me.Week_27.Width = CType(1.423!, Single)
        Me.Week_26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_26.Height = CType(0.1419998!, Single)
        Me.Week_26.Left = CType(6.242!, Single)
        Me.Week_26.Name = "Week_26"
        Me.Week_26.Text = Nothing
        Me.Week_26.Top = CType(6.962!, Single)
        Me.Week_26.Visible = False
        Me.Week_26.Width = CType(1.423!, Single)
        Me.Week_25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_25.Height = CType(0.1449996!, Single)
        Me.Week_25.Left = CType(6.242!, Single)
        Me.Week_25.Name = "Week_25"
        Me.Week_25.Text = Nothing
        Me.Week_25.Top = CType(6.792!, Single)
        Me.Week_25.Visible = False
        Me.Week_25.Width = CType(1.423!, Single)
        Me.Week_24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_24.Height = CType(0.1449996!, Single)
        Me.Week_24.Left = CType(6.242!, Single)
        Me.Week_24.Name = "Week_24"
        Me.Week_24.Text = Nothing
        Me.Week_24.Top = CType(6.625!, Single)
        Me.Week_24.Visible = False
        Me.Week_24.Width = CType(1.423!, Single)
        Me.Week_23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_23.Height = CType(0.146!, Single)
        Me.Week_23.Left = CType(6.242!, Single)
        Me.Week_23.Name = "Week_23"
        Me.Week_23.Text = Nothing
        Me.Week_23.Top = CType(6.458!, Single)
        Me.Week_23.Visible = False
        Me.Week_23.Width = CType(1.423!, Single)
        Me.Week_22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_22.Height = CType(0.1449996!, Single)
        Me.Week_22.Left = CType(6.242!, Single)
        Me.Week_22.Name = "Week_22"
        Me.Week_22.Text = Nothing
        Me.Week_22.Top = CType(6.292!, Single)
        Me.Week_22.Visible = False
        Me.Week_22.Width = CType(1.423!, Single)
        Me.Week_21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_21.Height = CType(0.1349998!, Single)
        Me.Week_21.Left = CType(6.242!, Single)
        Me.Week_21.Name = "Week_21"
        Me.Week_21.Text = Nothing
        Me.Week_21.Top = CType(6.135!, Single)
        Me.Week_21.Visible = False
        Me.Week_21.Width = CType(1.423!, Single)
        Me.Week_20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_20.Height = CType(0.1469999!, Single)
        Me.Week_20.Left = CType(6.242!, Single)
        Me.Week_20.Name = "Week_20"
        Me.Week_20.Text = Nothing
        Me.Week_20.Top = CType(5.957!, Single)
        Me.Week_20.Visible = False
        Me.Week_20.Width = CType(1.423!, Single)
        Me.Week_19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_19.Height = CType(0.1459995!, Single)
        Me.Week_19.Left = CType(6.242!, Single)
        Me.Week_19.Name = "Week_19"
        Me.Week_19.Text = Nothing
        Me.Week_19.Top = CType(5.791!, Single)
        Me.Week_19.Visible = False
        Me.Week_19.Width = CType(1.423!, Single)
        Me.Week_18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_18.Height = CType(0.146!, Single)
        Me.Week_18.Left = CType(6.242!, Single)
        Me.Week_18.Name = "Week_18"
        Me.Week_18.Text = Nothing
        Me.Week_18.Top = CType(5.624!, Single)
        Me.Week_18.Visible = False
        Me.Week_18.Width = CType(1.423!, Single)
        Me.Week_17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_17.Height = CType(0.1399999!, Single)
        Me.Week_17.Left = CType(6.242!, Single)
        Me.Week_17.Name = "Week_17"
        Me.Week_17.Text = Nothing
        Me.Week_17.Top = CType(5.463!, Single)
        Me.Week_17.Visible = False
        Me.Week_17.Width = CType(1.423!, Single)
        Me.Week_16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_16.Height = CType(0.1449996!, Single)
        Me.Week_16.Left = CType(6.242!, Single)
        Me.Week_16.Name = "Week_16"
        Me.Week_16.Text = Nothing
        Me.Week_16.Top = CType(5.291!, Single)
        Me.Week_16.Visible = False
        Me.Week_16.Width = CType(1.423!, Single)
        Me.Week_15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_15.Height = CType(0.1439996!, Single)
        Me.Week_15.Left = CType(6.242!, Single)
        Me.Week_15.Name = "Week_15"
        Me.Week_15.Text = Nothing
        Me.Week_15.Top = CType(5.125!, Single)
        Me.Week_15.Visible = False
        Me.Week_15.Width = CType(1.423!, Single)
        Me.Week_14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_14.Height = CType(0.145!, Single)
        Me.Week_14.Left = CType(6.242!, Single)
        Me.Week_14.Name = "Week_14"
        Me.Week_14.Text = Nothing
        Me.Week_14.Top = CType(4.958!, Single)
        Me.Week_14.Visible = False
        Me.Week_14.Width = CType(1.423!, Single)
        Me.Week_13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_13.Height = CType(0.1459995!, Single)
        Me.Week_13.Left = CType(6.242!, Single)
        Me.Week_13.Name = "Week_13"
        Me.Week_13.Text = Nothing
        Me.Week_13.Top = CType(4.791!, Single)
        Me.Week_13.Visible = False
        Me.Week_13.Width = CType(1.423!, Single)
        Me.Week_12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_12.Height = CType(0.145!, Single)
        Me.Week_12.Left = CType(6.242!, Single)
        Me.Week_12.Name = "Week_12"
        Me.Week_12.Text = Nothing
        Me.Week_12.Top = CType(4.625!, Single)
        Me.Week_12.Visible = False
        Me.Week_12.Width = CType(1.423!, Single)
        Me.Week_11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_11.Height = CType(0.1560002!, Single)
        Me.Week_11.Left = CType(6.242!, Single)
        Me.Week_11.Name = "Week_11"
        Me.Week_11.Text = Nothing
        Me.Week_11.Top = CType(4.447!, Single)
        Me.Week_11.Visible = False
        Me.Week_11.Width = CType(1.423!, Single)
        Me.Week_10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_10.Height = CType(0.1359997!, Single)
        Me.Week_10.Left = CType(6.242!, Single)
        Me.Week_10.Name = "Week_10"
        Me.Week_10.Text = Nothing
        Me.Week_10.Top = CType(4.29!, Single)
        Me.Week_10.Visible = False
        Me.Week_10.Width = CType(1.423!, Single)
        Me.Week_9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_9.Height = CType(0.1359997!, Single)
        Me.Week_9.Left = CType(6.242!, Single)
        Me.Week_9.Name = "Week_9"
        Me.Week_9.Text = Nothing
        Me.Week_9.Top = CType(4.124!, Single)
        Me.Week_9.Visible = False
        Me.Week_9.Width = CType(1.435!, Single)
        Me.Week_8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_8.Height = CType(0.1350003!, Single)
        Me.Week_8.Left = CType(6.242!, Single)
        Me.Week_8.Name = "Week_8"
        Me.Week_8.Text = Nothing
        Me.Week_8.Top = CType(3.958!, Single)
        Me.Week_8.Visible = False
        Me.Week_8.Width = CType(1.423!, Single)
        Me.Week_7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_7.Height = CType(0.1369999!, Single)
        Me.Week_7.Left = CType(6.242!, Single)
        Me.Week_7.Name = "Week_7"
        Me.Week_7.Text = Nothing
        Me.Week_7.Top = CType(3.78!, Single)
        Me.Week_7.Visible = False
        Me.Week_7.Width = CType(1.423!, Single)
        Me.Week_6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_6.Height = CType(0.1469999!, Single)
        Me.Week_6.Left = CType(6.244!, Single)
        Me.Week_6.Name = "Week_6"
        Me.Week_6.Text = Nothing
        Me.Week_6.Top = CType(3.613!, Single)
        Me.Week_6.Visible = False
        Me.Week_6.Width = CType(1.423!, Single)
        Me.Week_5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_5.Height = CType(0.1359997!, Single)
        Me.Week_5.Left = CType(6.242!, Single)
        Me.Week_5.Name = "Week_5"
        Me.Week_5.Text = Nothing
        Me.Week_5.Top = CType(3.447!, Single)
        Me.Week_5.Visible = False
        Me.Week_5.Width = CType(1.423!, Single)
        Me.Week_4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_4.Height = CType(0.1349998!, Single)
        Me.Week_4.Left = CType(6.242!, Single)
        Me.Week_4.Name = "Week_4"
        Me.Week_4.Text = Nothing
        Me.Week_4.Top = CType(3.281!, Single)
        Me.Week_4.Visible = False
        Me.Week_4.Width = CType(1.423!, Single)
        Me.Week_3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_3.Height = CType(0.136!, Single)
        Me.Week_3.Left = CType(6.242!, Single)
        Me.Week_3.Name = "Week_3"
        Me.Week_3.Text = Nothing
        Me.Week_3.Top = CType(3.114!, Single)
        Me.Week_3.Visible = False
        Me.Week_3.Width = CType(1.423!, Single)
        Me.Week_2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_2.Height = CType(0.1369999!, Single)
        Me.Week_2.Left = CType(6.242!, Single)
        Me.Week_2.Name = "Week_2"
        Me.Week_2.Text = Nothing
        Me.Week_2.Top = CType(2.946!, Single)
        Me.Week_2.Visible = False
        Me.Week_2.Width = CType(1.423!, Single)
        Me.Week_1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Week_1.Height = CType(0.1360002!, Single)
        Me.Week_1.Left = CType(6.242!, Single)
        Me.Week_1.Name = "Week_1"
        Me.Week_1.Text = Nothing
        Me.Week_1.Top = CType(2.79!, Single)
        Me.Week_1.Visible = False
        Me.Week_1.Width = CType(1.422!, Single)
        Me.Line110.Height = CType(0.0006670952!, Single)
        Me.Line110.Left = CType(0.0!, Single)
        Me.Line110.LineWeight = 1.0!
        Me.Line110.Name = "Line110"
        Me.Line110.Tag = ""
        Me.Line110.Top = CType(4.624083!, Single)
        Me.Line110.Width = CType(7.667417!, Single)
        Me.Line110.X1 = 0.0!
        Me.Line110.X2 = 7.667417!
        Me.Line110.Y1 = 4.62475!
        Me.Line110.Y2 = 4.624083!
        Me.lblHoliday12.DataField = "Holiday12"
        Me.lblHoliday12.Height = CType(0.1354167!, Single)
        Me.lblHoliday12.Left = CType(2.625!, Single)
        Me.lblHoliday12.Name = "lblHoliday12"
        Me.lblHoliday12.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.lblHoliday12.Tag = ""
        Me.lblHoliday12.Text = "Holiday12"
        Me.lblHoliday12.Top = CType(4.614167!, Single)
        Me.lblHoliday12.Width = CType(2.541!, Single)
        Me.txtProgramDisplayCode.CanGrow = False
        Me.txtProgramDisplayCode.DataField = "DisplayCode"
        Me.txtProgramDisplayCode.Height = CType(0.3220001!, Single)
        Me.txtProgramDisplayCode.Left = CType(1.958!, Single)
        Me.txtProgramDisplayCode.MultiLine = False
        Me.txtProgramDisplayCode.Name = "txtProgramDisplayCode"
        Me.txtProgramDisplayCode.Style = "background-color: White; color: Black; font-size: 16pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProgramDisplayCode.Tag = ""
        Me.txtProgramDisplayCode.Text = "DisplayCode"
        Me.txtProgramDisplayCode.Top = CType(0.0!, Single)
        Me.txtProgramDisplayCode.Width = CType(1.094!, Single)
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderNameHeader, Me.txtProviderAddress1Header, Me.txttxtProviderCityStateZipHeader})
        Me.ProviderIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.ProviderIDHeader.Height = CType(2.208333!, Single)
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.txtProviderNameHeader.DataField = "ProviderName"
        Me.txtProviderNameHeader.Height = CType(0.2083333!, Single)
        Me.txtProviderNameHeader.Left = CType(0.5416667!, Single)
        Me.txtProviderNameHeader.Name = "txtProviderNameHeader"
        Me.txtProviderNameHeader.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtProviderNameHeader.Tag = ""
        Me.txtProviderNameHeader.Text = "ProviderName"
        Me.txtProviderNameHeader.Top = CType(0.5833333!, Single)
        Me.txtProviderNameHeader.Width = CType(3.75!, Single)
        Me.txtProviderAddress1Header.DataField = "Address1"
        Me.txtProviderAddress1Header.Height = CType(0.25!, Single)
        Me.txtProviderAddress1Header.Left = CType(0.5416667!, Single)
        Me.txtProviderAddress1Header.Name = "txtProviderAddress1Header"
        Me.txtProviderAddress1Header.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtProviderAddress1Header.Tag = ""
        Me.txtProviderAddress1Header.Text = "Address1"
        Me.txtProviderAddress1Header.Top = CType(0.7923611!, Single)
        Me.txtProviderAddress1Header.Width = CType(3.75!, Single)
        Me.txttxtProviderCityStateZipHeader.DataField = "ProviderCityStateZip"
        Me.txttxtProviderCityStateZipHeader.Height = CType(0.2083333!, Single)
        Me.txttxtProviderCityStateZipHeader.Left = CType(0.5416667!, Single)
        Me.txttxtProviderCityStateZipHeader.Name = "txttxtProviderCityStateZipHeader"
        Me.txttxtProviderCityStateZipHeader.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txttxtProviderCityStateZipHeader.Tag = ""
        Me.txttxtProviderCityStateZipHeader.Text = "=FixCityStateZip([City],[State],[ZipCode])"
        Me.txttxtProviderCityStateZipHeader.Top = CType(1.000694!, Single)
        Me.txttxtProviderCityStateZipHeader.Width = CType(3.75!, Single)
        Me.ProviderIDFooter.Height = CType(0.0!, Single)
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.TimeSheetIDHeader.DataField = "TimeSheetID"
        Me.TimeSheetIDHeader.Height = CType(0.0!, Single)
        Me.TimeSheetIDHeader.Name = "TimeSheetIDHeader"
        Me.AttendanceSheetIDFooter.Height = CType(0.0!, Single)
        Me.AttendanceSheetIDFooter.Name = "AttendanceSheetIDFooter"
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jsample.EXAMPLE\Desktop\CARE 5" &
    "28 TALREVAN Report.mdb"
        OleDBDataSource1.SQL = "Select * From [qrptTimeSheet_TALREVAN]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = CType(0.25!, Single)
        Me.PageSettings.Margins.Left = CType(0.25!, Single)
        Me.PageSettings.Margins.Right = CType(0.25!, Single)
        Me.PageSettings.Margins.Top = CType(0.25!, Single)
        Me.PageSettings.PaperHeight = CType(11.0!, Single)
        Me.PageSettings.PaperWidth = CType(8.5!, Single)
        Me.PrintWidth = CType(8.01075!, Single)
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.TimeSheetIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.AttendanceSheetIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Week_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Week_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWeek_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtDay13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay18, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtDate13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate19, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTSCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label255, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeSheetID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label460, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label461, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday10, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label525, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySpecialistExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label534, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label535, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label537, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label538, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtDiv2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHoliday11, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.lblHoliday12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDisplayCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderNameHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress1Header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txttxtProviderCityStateZipHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
