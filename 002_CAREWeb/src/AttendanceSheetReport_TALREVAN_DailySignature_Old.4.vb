Partial Public Class AttendanceSheetReport_TALREVAN_DailySignature_Old
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_TALREVAN_DailySignature_Old))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        '
        'lblHoliday29
        '
        Me.lblHoliday29.Left = 3.125!
        Me.lblHoliday29.Name = "lblHoliday29"
        Me.lblHoliday29.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
    "r-set: 0"
        Me.lblHoliday29.Tag = ""
        Me.lblHoliday29.Text = "Holiday29"
        Me.lblHoliday29.Top = 9.25!
        Me.lblHoliday29.Width = 2.146!
        '
        'lblHoliday30
        '
        Me.lblHoliday30.DataField = "Holiday30"
        Me.lblHoliday30.Height = 0.15625!
        Me.lblHoliday30.Left = 3.125!
        Me.lblHoliday30.Name = "lblHoliday30"
        Me.lblHoliday30.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
    "r-set: 0"
        Me.lblHoliday30.Tag = ""
        Me.lblHoliday30.Text = "Holiday30"
        Me.lblHoliday30.Top = 9.4375!
        Me.lblHoliday30.Width = 2.146!
        '
        'lblHoliday31
        '
        Me.lblHoliday31.DataField = "Holiday31"
        Me.lblHoliday31.Height = 0.1669998!
        Me.lblHoliday31.Left = 3.125!
        Me.lblHoliday31.Name = "lblHoliday31"
        Me.lblHoliday31.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
    "r-set: 0"
        Me.lblHoliday31.Tag = ""
        Me.lblHoliday31.Text = "Holiday31"
        Me.lblHoliday31.Top = 9.635!
        Me.lblHoliday31.Width = 2.146!
        '
        'txtDiv2
        '
        Me.txtDiv2.DataField = "Div2"
        Me.txtDiv2.Height = 0.4166667!
        Me.txtDiv2.Left = 6.916667!
        Me.txtDiv2.Name = "txtDiv2"
        Me.txtDiv2.Style = "background-color: White; color: Black; font-size: 24pt; font-weight: bold; text-a" &
    "lign: right"
        Me.txtDiv2.Tag = ""
        Me.txtDiv2.Text = "Div2"
        Me.txtDiv2.Top = 0!
        Me.txtDiv2.Width = 1.083333!
        '
        'Barcode1
        '
        Me.Barcode1.DataField = "Barcode"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.146!
        Me.Barcode1.Left = 0.428!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0!
        Me.Barcode1.QuietZoneLeft = 0!
        Me.Barcode1.QuietZoneRight = 0!
        Me.Barcode1.QuietZoneTop = 0!
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.7920001!
        Me.Barcode1.Width = 1.458!
        '
        'Label53
        '
        Me.Label53.Height = 0.1666667!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 1.947667!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Absence Charge"
        Me.Label53.Top = 2.594!
        Me.Label53.Width = 0.9270833!
        '
        'Label67
        '
        Me.Label67.Height = 0.1666667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 3.281!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Concurrent Care"
        Me.Label67.Top = 2.594!
        Me.Label67.Width = 1.010417!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.531!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Variable Schedule"
        Me.Label73.Top = 2.594!
        Me.Label73.Width = 0.9583333!
        '
        'Label76
        '
        Me.Label76.Height = 0.1666667!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 6.013638!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label76.Tag = ""
        Me.Label76.Text = "Memo"
        Me.Label76.Top = 2.594!
        Me.Label76.Width = 0.4895833!
        '
        'lblPremiumRate
        '
        Me.lblPremiumRate.Height = 0.1666667!
        Me.lblPremiumRate.HyperLink = Nothing
        Me.lblPremiumRate.Left = 4.763639!
        Me.lblPremiumRate.Name = "lblPremiumRate"
        Me.lblPremiumRate.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblPremiumRate.Tag = ""
        Me.lblPremiumRate.Text = "Premium Rate"
        Me.lblPremiumRate.Top = 2.594!
        Me.lblPremiumRate.Width = 0.8020833!
        '
        'Label100
        '
        Me.Label100.Height = 0.1666667!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 6.989333!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label100.Tag = ""
        Me.Label100.Text = "Family Fee"
        Me.Label100.Top = 2.594!
        Me.Label100.Width = 0.6041667!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.167!
        Me.CheckBox1.Left = 6.811918!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 2.593833!
        Me.CheckBox1.Width = 0.1770001!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "Memo"
        Me.CheckBox2.Height = 0.167!
        Me.CheckBox2.Left = 5.843917!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 2.593833!
        Me.CheckBox2.Width = 0.1770001!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "Premium"
        Me.CheckBox3.Height = 0.167!
        Me.CheckBox3.Left = 4.561917!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 2.593833!
        Me.CheckBox3.Width = 0.1770001!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "ConcurrentCare"
        Me.CheckBox4.Height = 0.167!
        Me.CheckBox4.Left = 3.103917!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 2.593833!
        Me.CheckBox4.Width = 0.1770001!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "AbsenceCharge"
        Me.CheckBox5.Height = 0.167!
        Me.CheckBox5.Left = 1.770917!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 2.593833!
        Me.CheckBox5.Width = 0.1770001!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "Variable"
        Me.CheckBox6.Height = 0.167!
        Me.CheckBox6.Left = 0.3439167!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 2.593833!
        Me.CheckBox6.Width = 0.1770001!
        '
        'Picture1
        '
        Me.Picture1.Height = 6.124001!
        Me.Picture1.HyperLink = Nothing
        Me.Picture1.ImageData = CType(resources.GetObject("Picture1.ImageData"), System.IO.Stream)
        Me.Picture1.Left = 0.01!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Tag = ""
        Me.Picture1.Top = 3.583!
        Me.Picture1.Width = 0.302!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderNameHeader, Me.txtProviderAddress1Header, Me.txttxtProviderCityStateZipHeader})
        Me.ProviderIDHeader.DataField = ""
        Me.ProviderIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.ProviderIDHeader.Height = 2.208333!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtProviderNameHeader
        '
        Me.txtProviderNameHeader.DataField = "ProviderName"
        Me.txtProviderNameHeader.Height = 0.2083333!
        Me.txtProviderNameHeader.Left = 0.5416667!
        Me.txtProviderNameHeader.Name = "txtProviderNameHeader"
        Me.txtProviderNameHeader.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weigh" &
    "t: bold; text-align: left"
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
        Me.txtProviderAddress1Header.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weigh" &
    "t: bold; text-align: left"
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
        Me.txttxtProviderCityStateZipHeader.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weigh" &
    "t: bold; text-align: left"
        Me.txttxtProviderCityStateZipHeader.Tag = ""
        Me.txttxtProviderCityStateZipHeader.Text = "=FixCityStateZip([City],[State],[ZipCode])"
        Me.txttxtProviderCityStateZipHeader.Top = 1.000694!
        Me.txttxtProviderCityStateZipHeader.Width = 3.75!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'AttendanceSheetIDHeader
        '
        Me.AttendanceSheetIDHeader.DataField = "TimeSheetID"
        Me.AttendanceSheetIDHeader.Height = 0.0!
        Me.AttendanceSheetIDHeader.KeepTogether = True
        Me.AttendanceSheetIDHeader.Name = "AttendanceSheetIDHeader"
        '
        'AttendanceSheetIDFooter
        '
        Me.AttendanceSheetIDFooter.Height = 0.0!
        Me.AttendanceSheetIDFooter.Name = "AttendanceSheetIDFooter"
        '
        'AttendanceSheetReport_TALREVAN_DailySignature_Old
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe.EXAMPLE\Desktop\TALREVAN " &
    "Time Sheets (v.5.27).mdb"
        OleDBDataSource1.SQL = "Select * From [qrptTimeSheet_TALREVAN]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 14.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.989!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.AttendanceSheetIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.AttendanceSheetIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label397, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySpecialistExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label247, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label337, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchoolName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchoolTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBeginningOfCollation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBenchMark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSafetyMark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTSCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEndOfCollation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label255, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label433, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label445, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image441, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeSheetID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label460, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label461, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.lblHoliday31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiv2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPremiumRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderNameHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress1Header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txttxtProviderCityStateZipHeader, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
