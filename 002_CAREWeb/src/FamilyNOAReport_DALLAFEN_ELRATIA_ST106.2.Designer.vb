Partial Class FamilyNOAReport_DALLAFEN_ELRATIA_ST106
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIA_ST106))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label317 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label318 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDateOfNotice = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line345 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label385 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label387 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBirthDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtScheduleStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateUnits = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPer = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text503 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label504 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label505 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text506 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text507 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label508 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFixedFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label436 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label437 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Header1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label368 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label347 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label349 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label351 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label354 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label356 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label358 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label360 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label363 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label365 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label367 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label390 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label391 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label395 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyRepresentative = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label398 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParticipantName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text511 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label512 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label515 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label406 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDaysHours = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPaymentRate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label500 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label501 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label502 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label425 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label407 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label409 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label410 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line411 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line412 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label415 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label417 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label419 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label421 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label427 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line428 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label431 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtComments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text438 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text439 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line440 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line474 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line492 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line493 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label495 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label496 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label499 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateOfNotice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFixedFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label437, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label391, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label395, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyRepresentative, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParticipantName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label512, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDaysHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPaymentRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label502, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label427, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text438, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text439, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label499, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label317, Me.Label318, Me.txtDateOfNotice, Me.Line345, Me.Label383, Me.Label385, Me.Label387, Me.CheckBox10, Me.CheckBox9})
        Me.PageHeader.Height = 0.9583333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label4
        '
        Me.Label4.Height = 0.25!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.004861111!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "CalWORKs Stage 1 Child Care"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 7.84375!
        '
        'Label317
        '
        Me.Label317.Height = 0.1666667!
        Me.Label317.HyperLink = Nothing
        Me.Label317.Left = 0.004861111!
        Me.Label317.Name = "Label317"
        Me.Label317.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente" &
    "r"
        Me.Label317.Tag = ""
        Me.Label317.Text = "Provider Notification"
        Me.Label317.Top = 0.25!
        Me.Label317.Width = 7.84375!
        '
        'Label318
        '
        Me.Label318.Height = 0.1875!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 0.004861111!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: cente" &
    "r"
        Me.Label318.Tag = ""
        Me.Label318.Text = "Child Care Approval/Change/Termination/Denial"
        Me.Label318.Top = 0.4166667!
        Me.Label318.Width = 7.84375!
        '
        'txtDateOfNotice
        '
        Me.txtDateOfNotice.DataField = "NOADate"
        Me.txtDateOfNotice.Height = 0.1666667!
        Me.txtDateOfNotice.Left = 7.0!
        Me.txtDateOfNotice.Name = "txtDateOfNotice"
        Me.txtDateOfNotice.OutputFormat = resources.GetString("txtDateOfNotice.OutputFormat")
        Me.txtDateOfNotice.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtDateOfNotice.Tag = ""
        Me.txtDateOfNotice.Text = "NOADate"
        Me.txtDateOfNotice.Top = 0.7083333!
        Me.txtDateOfNotice.Width = 0.84375!
        '
        'Line345
        '
        Me.Line345.Height = 0.0!
        Me.Line345.Left = 7.0!
        Me.Line345.LineWeight = 0.0!
        Me.Line345.Name = "Line345"
        Me.Line345.Tag = ""
        Me.Line345.Top = 0.875!
        Me.Line345.Width = 0.833333!
        Me.Line345.X1 = 7.0!
        Me.Line345.X2 = 7.833333!
        Me.Line345.Y1 = 0.875!
        Me.Line345.Y2 = 0.875!
        '
        'Label383
        '
        Me.Label383.Height = 0.1666667!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 4.708333!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label383.Tag = ""
        Me.Label383.Text = "Notice:"
        Me.Label383.Top = 0.7083333!
        Me.Label383.Width = 0.4583333!
        '
        'Label385
        '
        Me.Label385.Height = 0.1666667!
        Me.Label385.HyperLink = Nothing
        Me.Label385.Left = 5.447917!
        Me.Label385.Name = "Label385"
        Me.Label385.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label385.Tag = ""
        Me.Label385.Text = "Mailed"
        Me.Label385.Top = 0.7083333!
        Me.Label385.Width = 0.5833333!
        '
        'Label387
        '
        Me.Label387.Height = 0.1666667!
        Me.Label387.HyperLink = Nothing
        Me.Label387.Left = 6.28125!
        Me.Label387.Name = "Label387"
        Me.Label387.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label387.Tag = ""
        Me.Label387.Text = "Date Given"
        Me.Label387.Top = 0.7083333!
        Me.Label387.Width = 0.6770833!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "DistributionNoticeGiven"
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 6.1!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 0.7079999!
        Me.CheckBox10.Width = 0.1667!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "DistributionNoticeMailed"
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 5.27!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = ""
        Me.CheckBox9.Top = 0.708!
        Me.CheckBox9.Width = 0.1667!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.txtBirthDate, Me.txtScheduleStartDate, Me.txtScheduleStopDate, Me.txtRateTotal, Me.txtRateType, Me.txtRateUnits, Me.lblPer, Me.Text503, Me.Label504, Me.Label505, Me.Text506, Me.Text507, Me.Label508, Me.txtFixedFee})
        Me.Detail1.Height = 0.3333333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.3333333!
        Me.txtChildName.Left = 0.0!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 2.0!
        '
        'txtBirthDate
        '
        Me.txtBirthDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBirthDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBirthDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBirthDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBirthDate.DataField = "BirthDate"
        Me.txtBirthDate.Height = 0.3333333!
        Me.txtBirthDate.Left = 2.0!
        Me.txtBirthDate.Name = "txtBirthDate"
        Me.txtBirthDate.OutputFormat = resources.GetString("txtBirthDate.OutputFormat")
        Me.txtBirthDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: center"
        Me.txtBirthDate.Tag = ""
        Me.txtBirthDate.Text = "BirthDate"
        Me.txtBirthDate.Top = 0.0!
        Me.txtBirthDate.Width = 0.7076389!
        '
        'txtScheduleStartDate
        '
        Me.txtScheduleStartDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStartDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStartDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStartDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStartDate.DataField = "StartDate"
        Me.txtScheduleStartDate.Height = 0.1666667!
        Me.txtScheduleStartDate.Left = 2.708333!
        Me.txtScheduleStartDate.Name = "txtScheduleStartDate"
        Me.txtScheduleStartDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: center"
        Me.txtScheduleStartDate.Tag = ""
        Me.txtScheduleStartDate.Text = "StartDate"
        Me.txtScheduleStartDate.Top = 0.0!
        Me.txtScheduleStartDate.Width = 0.7083333!
        '
        'txtScheduleStopDate
        '
        Me.txtScheduleStopDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStopDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStopDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStopDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleStopDate.DataField = "StopDate"
        Me.txtScheduleStopDate.Height = 0.1666667!
        Me.txtScheduleStopDate.Left = 2.708333!
        Me.txtScheduleStopDate.Name = "txtScheduleStopDate"
        Me.txtScheduleStopDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: center"
        Me.txtScheduleStopDate.Tag = ""
        Me.txtScheduleStopDate.Text = "StopDate"
        Me.txtScheduleStopDate.Top = 0.1666667!
        Me.txtScheduleStopDate.Width = 0.7083333!
        '
        'txtRateTotal
        '
        Me.txtRateTotal.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateTotal.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateTotal.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateTotal.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateTotal.DataField = "FullTimeRate"
        Me.txtRateTotal.Height = 0.1666667!
        Me.txtRateTotal.Left = 5.416667!
        Me.txtRateTotal.Name = "txtRateTotal"
        Me.txtRateTotal.OutputFormat = resources.GetString("txtRateTotal.OutputFormat")
        Me.txtRateTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtRateTotal.Tag = ""
        Me.txtRateTotal.Text = "FullTimeRate"
        Me.txtRateTotal.Top = 0.0!
        Me.txtRateTotal.Width = 0.625!
        '
        'txtRateType
        '
        Me.txtRateType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateType.DataField = "RateType"
        Me.txtRateType.Height = 0.1666667!
        Me.txtRateType.Left = 6.333333!
        Me.txtRateType.Name = "txtRateType"
        Me.txtRateType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRateType.Tag = ""
        Me.txtRateType.Text = "RateType"
        Me.txtRateType.Top = 0.0!
        Me.txtRateType.Width = 0.5833333!
        '
        'txtRateUnits
        '
        Me.txtRateUnits.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateUnits.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateUnits.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateUnits.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRateUnits.DataField = "DayString"
        Me.txtRateUnits.Height = 0.3333333!
        Me.txtRateUnits.Left = 3.416667!
        Me.txtRateUnits.Name = "txtRateUnits"
        Me.txtRateUnits.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtRateUnits.Tag = ""
        Me.txtRateUnits.Text = "DayString"
        Me.txtRateUnits.Top = 0.0!
        Me.txtRateUnits.Width = 0.8541667!
        '
        'lblPer
        '
        Me.lblPer.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPer.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPer.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPer.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPer.Height = 0.1666667!
        Me.lblPer.HyperLink = Nothing
        Me.lblPer.Left = 6.041667!
        Me.lblPer.Name = "lblPer"
        Me.lblPer.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.lblPer.Tag = ""
        Me.lblPer.Text = "per"
        Me.lblPer.Top = 0.0!
        Me.lblPer.Width = 0.2916667!
        '
        'Text503
        '
        Me.Text503.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text503.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text503.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text503.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text503.DataField = "X"
        Me.Text503.Height = 0.3333333!
        Me.Text503.Left = 4.270833!
        Me.Text503.Name = "Text503"
        Me.Text503.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text503.Tag = ""
        Me.Text503.Text = "X"
        Me.Text503.Top = 0.0!
        Me.Text503.Width = 0.6041667!
        '
        'Label504
        '
        Me.Label504.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label504.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label504.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label504.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label504.Height = 0.1666667!
        Me.Label504.HyperLink = Nothing
        Me.Label504.Left = 4.875!
        Me.Label504.Name = "Label504"
        Me.Label504.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Label504.Tag = ""
        Me.Label504.Text = "Full-time"
        Me.Label504.Top = 0.0!
        Me.Label504.Width = 0.5416667!
        '
        'Label505
        '
        Me.Label505.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label505.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label505.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label505.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label505.Height = 0.1666667!
        Me.Label505.HyperLink = Nothing
        Me.Label505.Left = 4.875!
        Me.Label505.Name = "Label505"
        Me.Label505.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Label505.Tag = ""
        Me.Label505.Text = "Part-time"
        Me.Label505.Top = 0.1666667!
        Me.Label505.Width = 0.5416667!
        '
        'Text506
        '
        Me.Text506.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text506.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text506.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text506.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text506.DataField = "PartTimeRate"
        Me.Text506.Height = 0.1666667!
        Me.Text506.Left = 5.416667!
        Me.Text506.Name = "Text506"
        Me.Text506.OutputFormat = resources.GetString("Text506.OutputFormat")
        Me.Text506.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.Text506.Tag = ""
        Me.Text506.Text = "PartTimeRate"
        Me.Text506.Top = 0.1666667!
        Me.Text506.Width = 0.625!
        '
        'Text507
        '
        Me.Text507.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text507.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text507.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text507.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text507.DataField = "RateType"
        Me.Text507.Height = 0.1666667!
        Me.Text507.Left = 6.333333!
        Me.Text507.Name = "Text507"
        Me.Text507.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text507.Tag = ""
        Me.Text507.Text = "RateType"
        Me.Text507.Top = 0.1666667!
        Me.Text507.Width = 0.5833333!
        '
        'Label508
        '
        Me.Label508.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label508.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label508.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label508.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label508.Height = 0.1666667!
        Me.Label508.HyperLink = Nothing
        Me.Label508.Left = 6.041667!
        Me.Label508.Name = "Label508"
        Me.Label508.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label508.Tag = ""
        Me.Label508.Text = "per"
        Me.Label508.Top = 0.1666667!
        Me.Label508.Width = 0.2916667!
        '
        'txtFixedFee
        '
        Me.txtFixedFee.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFixedFee.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFixedFee.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFixedFee.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFixedFee.DataField = "FixedFee"
        Me.txtFixedFee.Height = 0.3333333!
        Me.txtFixedFee.Left = 6.916667!
        Me.txtFixedFee.Name = "txtFixedFee"
        Me.txtFixedFee.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtFixedFee.Tag = ""
        Me.txtFixedFee.Text = "FixedFee"
        Me.txtFixedFee.Top = 0.0!
        Me.txtFixedFee.Width = 0.9791667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label436, Me.Label437})
        Me.PageFooter.Height = 0.1875!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label436
        '
        Me.Label436.Height = 0.1666667!
        Me.Label436.HyperLink = Nothing
        Me.Label436.Left = 0.0!
        Me.Label436.Name = "Label436"
        Me.Label436.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label436.Tag = ""
        Me.Label436.Text = "ST1-06"
        Me.Label436.Top = 0.0!
        Me.Label436.Width = 0.6458333!
        '
        'Label437
        '
        Me.Label437.Height = 0.1875!
        Me.Label437.HyperLink = Nothing
        Me.Label437.Left = 7.302083!
        Me.Label437.Name = "Label437"
        Me.Label437.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label437.Tag = ""
        Me.Label437.Text = "1/12/1999"
        Me.Label437.Top = 0.0!
        Me.Label437.Width = 0.59375!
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
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Header1
        '
        Me.Header1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label368, Me.Label1, Me.txtProviderName, Me.Label150, Me.Label347, Me.txtProviderAddress, Me.Label349, Me.txtProviderCity, Me.Label351, Me.txtProviderZip, Me.Label354, Me.txtAgencyName, Me.Label356, Me.txtAgencyAddress, Me.Label358, Me.txtAgencyCity, Me.Label360, Me.txtAgencyZip, Me.Label363, Me.Label365, Me.Label367, Me.Label390, Me.Label391, Me.Label395, Me.txtAgencyRepresentative, Me.txtAgencyPhone, Me.Label398, Me.txtParticipantName, Me.Label510, Me.Text511, Me.Label512, Me.Label515, Me.CheckBox11, Me.CheckBox13, Me.CheckBox12, Me.CheckBox14, Me.Label346, Me.Label0})
        Me.Header1.Height = 2.4167!
        Me.Header1.Name = "Header1"
        '
        'Label368
        '
        Me.Label368.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Height = 0.7083333!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 0.0!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left"
        Me.Label368.Tag = ""
        Me.Label368.Text = "Type of care:"
        Me.Label368.Top = 1.166667!
        Me.Label368.Width = 4.0!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.3333333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Provider's Name:"
        Me.Label1.Top = 0.1666667!
        Me.Label1.Width = 4.0!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.15625!
        Me.txtProviderName.Left = 0.03125!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.3020833!
        Me.txtProviderName.Width = 3.947917!
        '
        'Label150
        '
        Me.Label150.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Height = 0.2083333!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 0.0!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: center"
        Me.Label150.Tag = ""
        Me.Label150.Text = "Participant Information"
        Me.Label150.Top = 1.875!
        Me.Label150.Width = 7.895833!
        '
        'Label347
        '
        Me.Label347.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label347.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label347.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label347.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label347.Height = 0.3333333!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 0.0!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left"
        Me.Label347.Tag = ""
        Me.Label347.Text = "Address:"
        Me.Label347.Top = 0.5!
        Me.Label347.Width = 4.0!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "ProviderStreetAddress"
        Me.txtProviderAddress.Height = 0.15625!
        Me.txtProviderAddress.Left = 0.03125!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "ProviderStreetAddress"
        Me.txtProviderAddress.Top = 0.6354167!
        Me.txtProviderAddress.Width = 3.947917!
        '
        'Label349
        '
        Me.Label349.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label349.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label349.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label349.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label349.Height = 0.3333333!
        Me.Label349.HyperLink = Nothing
        Me.Label349.Left = 0.0!
        Me.Label349.Name = "Label349"
        Me.Label349.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left"
        Me.Label349.Tag = ""
        Me.Label349.Text = "City:"
        Me.Label349.Top = 0.8333333!
        Me.Label349.Width = 2.458333!
        '
        'txtProviderCity
        '
        Me.txtProviderCity.DataField = "ProviderCity"
        Me.txtProviderCity.Height = 0.15625!
        Me.txtProviderCity.Left = 0.03125!
        Me.txtProviderCity.Name = "txtProviderCity"
        Me.txtProviderCity.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtProviderCity.Tag = ""
        Me.txtProviderCity.Text = "ProviderCity"
        Me.txtProviderCity.Top = 0.96875!
        Me.txtProviderCity.Width = 2.40625!
        '
        'Label351
        '
        Me.Label351.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label351.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label351.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label351.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label351.Height = 0.3333333!
        Me.Label351.HyperLink = Nothing
        Me.Label351.Left = 2.458333!
        Me.Label351.Name = "Label351"
        Me.Label351.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left"
        Me.Label351.Tag = ""
        Me.Label351.Text = "Zip:"
        Me.Label351.Top = 0.8333333!
        Me.Label351.Width = 1.541667!
        '
        'txtProviderZip
        '
        Me.txtProviderZip.DataField = "ProviderZipCode"
        Me.txtProviderZip.Height = 0.15625!
        Me.txtProviderZip.Left = 2.489583!
        Me.txtProviderZip.Name = "txtProviderZip"
        Me.txtProviderZip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtProviderZip.Tag = ""
        Me.txtProviderZip.Text = "=FormatField([ProviderZipCode],""ZipCode"")"
        Me.txtProviderZip.Top = 0.96875!
        Me.txtProviderZip.Width = 1.489583!
        '
        'Label354
        '
        Me.Label354.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Height = 0.3333333!
        Me.Label354.HyperLink = Nothing
        Me.Label354.Left = 4.0!
        Me.Label354.Name = "Label354"
        Me.Label354.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left"
        Me.Label354.Tag = ""
        Me.Label354.Text = "Name:"
        Me.Label354.Top = 0.1666667!
        Me.Label354.Width = 3.895833!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.15625!
        Me.txtAgencyName.Left = 4.03125!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.3020833!
        Me.txtAgencyName.Width = 3.84375!
        '
        'Label356
        '
        Me.Label356.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Height = 0.3333333!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 4.0!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left"
        Me.Label356.Tag = ""
        Me.Label356.Text = "Address:"
        Me.Label356.Top = 0.5!
        Me.Label356.Width = 3.895833!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.15625!
        Me.txtAgencyAddress.Left = 4.03125!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.6354167!
        Me.txtAgencyAddress.Width = 3.84375!
        '
        'Label358
        '
        Me.Label358.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Height = 0.3333333!
        Me.Label358.HyperLink = Nothing
        Me.Label358.Left = 4.0!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left"
        Me.Label358.Tag = ""
        Me.Label358.Text = "City:"
        Me.Label358.Top = 0.8333333!
        Me.Label358.Width = 2.458333!
        '
        'txtAgencyCity
        '
        Me.txtAgencyCity.DataField = "AgencyCity"
        Me.txtAgencyCity.Height = 0.15625!
        Me.txtAgencyCity.Left = 4.03125!
        Me.txtAgencyCity.Name = "txtAgencyCity"
        Me.txtAgencyCity.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtAgencyCity.Tag = ""
        Me.txtAgencyCity.Text = "AgencyCity"
        Me.txtAgencyCity.Top = 0.96875!
        Me.txtAgencyCity.Width = 2.40625!
        '
        'Label360
        '
        Me.Label360.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Height = 0.3333333!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 6.458333!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left"
        Me.Label360.Tag = ""
        Me.Label360.Text = "Zip:"
        Me.Label360.Top = 0.8333333!
        Me.Label360.Width = 1.4375!
        '
        'txtAgencyZip
        '
        Me.txtAgencyZip.DataField = "AgencyZipCode"
        Me.txtAgencyZip.Height = 0.15625!
        Me.txtAgencyZip.Left = 6.489583!
        Me.txtAgencyZip.Name = "txtAgencyZip"
        Me.txtAgencyZip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtAgencyZip.Tag = ""
        Me.txtAgencyZip.Text = "=FormatField([AgencyZipCode],""ZipCode"")"
        Me.txtAgencyZip.Top = 0.96875!
        Me.txtAgencyZip.Width = 1.385417!
        '
        'Label363
        '
        Me.Label363.Height = 0.15625!
        Me.Label363.HyperLink = Nothing
        Me.Label363.Left = 0.1875!
        Me.Label363.Name = "Label363"
        Me.Label363.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label363.Tag = ""
        Me.Label363.Text = "Center"
        Me.Label363.Top = 1.333333!
        Me.Label363.Width = 1.385417!
        '
        'Label365
        '
        Me.Label365.Height = 0.15625!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 0.1875!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label365.Tag = ""
        Me.Label365.Text = "Licensed Family Child Care"
        Me.Label365.Top = 1.489583!
        Me.Label365.Width = 1.385417!
        '
        'Label367
        '
        Me.Label367.Height = 0.15625!
        Me.Label367.HyperLink = Nothing
        Me.Label367.Left = 0.1875!
        Me.Label367.Name = "Label367"
        Me.Label367.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label367.Tag = ""
        Me.Label367.Text = "License Exempt"
        Me.Label367.Top = 1.645833!
        Me.Label367.Width = 1.385417!
        '
        'Label390
        '
        Me.Label390.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Height = 0.375!
        Me.Label390.HyperLink = Nothing
        Me.Label390.Left = 4.0!
        Me.Label390.Name = "Label390"
        Me.Label390.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left"
        Me.Label390.Tag = ""
        Me.Label390.Text = "Agency Representative:"
        Me.Label390.Top = 1.166667!
        Me.Label390.Width = 2.458333!
        '
        'Label391
        '
        Me.Label391.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label391.Height = 0.375!
        Me.Label391.HyperLink = Nothing
        Me.Label391.Left = 6.458333!
        Me.Label391.Name = "Label391"
        Me.Label391.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left"
        Me.Label391.Tag = ""
        Me.Label391.Text = "Telephone No.:"
        Me.Label391.Top = 1.166667!
        Me.Label391.Width = 1.4375!
        '
        'Label395
        '
        Me.Label395.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label395.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label395.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label395.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label395.Height = 0.3333333!
        Me.Label395.HyperLink = Nothing
        Me.Label395.Left = 4.0!
        Me.Label395.Name = "Label395"
        Me.Label395.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left"
        Me.Label395.Tag = ""
        Me.Label395.Text = "Signature:"
        Me.Label395.Top = 1.541667!
        Me.Label395.Width = 3.895833!
        '
        'txtAgencyRepresentative
        '
        Me.txtAgencyRepresentative.DataField = "AgencyRepresentative"
        Me.txtAgencyRepresentative.Height = 0.15625!
        Me.txtAgencyRepresentative.Left = 4.03125!
        Me.txtAgencyRepresentative.Name = "txtAgencyRepresentative"
        Me.txtAgencyRepresentative.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtAgencyRepresentative.Tag = ""
        Me.txtAgencyRepresentative.Text = "AgencyRepresentative"
        Me.txtAgencyRepresentative.Top = 1.333333!
        Me.txtAgencyRepresentative.Width = 2.40625!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.15625!
        Me.txtAgencyPhone.Left = 6.479167!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.txtAgencyPhone.Top = 1.333333!
        Me.txtAgencyPhone.Width = 1.395833!
        '
        'Label398
        '
        Me.Label398.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label398.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label398.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label398.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label398.Height = 0.3333333!
        Me.Label398.HyperLink = Nothing
        Me.Label398.Left = 0.0!
        Me.Label398.Name = "Label398"
        Me.Label398.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left"
        Me.Label398.Tag = ""
        Me.Label398.Text = "Participant Name:"
        Me.Label398.Top = 2.083333!
        Me.Label398.Width = 2.708333!
        '
        'txtParticipantName
        '
        Me.txtParticipantName.DataField = "ParticipantName"
        Me.txtParticipantName.Height = 0.15625!
        Me.txtParticipantName.Left = 0.03125!
        Me.txtParticipantName.Name = "txtParticipantName"
        Me.txtParticipantName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtParticipantName.Tag = ""
        Me.txtParticipantName.Text = "ParticipantName"
        Me.txtParticipantName.Top = 2.21875!
        Me.txtParticipantName.Width = 2.635417!
        '
        'Label510
        '
        Me.Label510.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label510.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label510.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label510.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label510.Height = 0.3333333!
        Me.Label510.HyperLink = Nothing
        Me.Label510.Left = 2.708333!
        Me.Label510.Name = "Label510"
        Me.Label510.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: normal; text-align: left"
        Me.Label510.Tag = ""
        Me.Label510.Text = "Case Number:"
        Me.Label510.Top = 2.083333!
        Me.Label510.Width = 2.166667!
        '
        'Text511
        '
        Me.Text511.DataField = "CaseNumber"
        Me.Text511.Height = 0.15625!
        Me.Text511.Left = 2.739583!
        Me.Text511.Name = "Text511"
        Me.Text511.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text511.Tag = ""
        Me.Text511.Text = "=FormatField([CaseNumber],""FamilyCaseNumber"")"
        Me.Text511.Top = 2.21875!
        Me.Text511.Width = 2.09375!
        '
        'Label512
        '
        Me.Label512.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label512.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label512.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label512.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label512.Height = 0.3333333!
        Me.Label512.HyperLink = Nothing
        Me.Label512.Left = 4.875!
        Me.Label512.Name = "Label512"
        Me.Label512.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
    "t; font-weight: bold; text-align: left"
        Me.Label512.Tag = ""
        Me.Label512.Text = ""
        Me.Label512.Top = 2.083333!
        Me.Label512.Width = 3.020833!
        '
        'Label515
        '
        Me.Label515.Height = 0.15625!
        Me.Label515.HyperLink = Nothing
        Me.Label515.Left = 5.118055!
        Me.Label515.Name = "Label515"
        Me.Label515.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.Label515.Tag = ""
        Me.Label515.Text = "Check here if participant is on a variable schedule"
        Me.Label515.Top = 2.1875!
        Me.Label515.Width = 2.71875!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "Variable"
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 4.951!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = ""
        Me.CheckBox11.Top = 2.177!
        Me.CheckBox11.Width = 0.1667!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "LicensedCenter"
        Me.CheckBox13.Height = 0.125!
        Me.CheckBox13.Left = 0.02!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 1.34!
        Me.CheckBox13.Width = 0.1667!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "LicensedFamilyChildCare"
        Me.CheckBox12.Height = 0.125!
        Me.CheckBox12.Left = 0.02!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 1.49!
        Me.CheckBox12.Width = 0.1667!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "LicenseExempt"
        Me.CheckBox14.Height = 0.125!
        Me.CheckBox14.Left = 0.02!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 1.65!
        Me.CheckBox14.Width = 0.1667!
        '
        'Label346
        '
        Me.Label346.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label346.Height = 0.18!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 4.0!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: center"
        Me.Label346.Tag = ""
        Me.Label346.Text = "Agency Information"
        Me.Label346.Top = 0.006!
        Me.Label346.Width = 3.896001!
        '
        'Label0
        '
        Me.Label0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Height = 0.18!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Provider Information"
        Me.Label0.Top = 0.006!
        Me.Label0.Width = 4.0!
        '
        'Footer1
        '
        Me.Footer1.Height = 0.0!
        Me.Footer1.Name = "Footer1"
        Me.Footer1.Visible = False
        '
        'Header2
        '
        Me.Header2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label406, Me.Label66, Me.Label67, Me.lblDaysHours, Me.lblPaymentRate, Me.Label500, Me.Label501, Me.Label502})
        Me.Header2.Height = 0.7083333!
        Me.Header2.Name = "Header2"
        '
        'Label406
        '
        Me.Label406.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label406.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label406.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label406.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label406.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label406.Height = 0.2083333!
        Me.Label406.HyperLink = Nothing
        Me.Label406.Left = 0.0!
        Me.Label406.Name = "Label406"
        Me.Label406.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: center"
        Me.Label406.Tag = ""
        Me.Label406.Text = "Child Information"
        Me.Label406.Top = 0.0!
        Me.Label406.Width = 7.895833!
        '
        'Label66
        '
        Me.Label66.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Height = 0.5!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.0!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.Label66.Tag = ""
        Me.Label66.Text = "Child's Name"
        Me.Label66.Top = 0.2083333!
        Me.Label66.Width = 2.0!
        '
        'Label67
        '
        Me.Label67.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Height = 0.5!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 2.0!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Child's Date of Birth"
        Me.Label67.Top = 0.2083333!
        Me.Label67.Width = 0.7076389!
        '
        'lblDaysHours
        '
        Me.lblDaysHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDaysHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDaysHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDaysHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblDaysHours.Height = 0.5!
        Me.lblDaysHours.HyperLink = Nothing
        Me.lblDaysHours.Left = 3.416667!
        Me.lblDaysHours.Name = "lblDaysHours"
        Me.lblDaysHours.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.lblDaysHours.Tag = ""
        Me.lblDaysHours.Text = "Days of Care"
        Me.lblDaysHours.Top = 0.2083333!
        Me.lblDaysHours.Width = 0.8541667!
        '
        'lblPaymentRate
        '
        Me.lblPaymentRate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPaymentRate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPaymentRate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPaymentRate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPaymentRate.Height = 0.5!
        Me.lblPaymentRate.HyperLink = Nothing
        Me.lblPaymentRate.Left = 4.875!
        Me.lblPaymentRate.Name = "lblPaymentRate"
        Me.lblPaymentRate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.lblPaymentRate.Tag = ""
        Me.lblPaymentRate.Text = "Approved Payment Rate(s)"
        Me.lblPaymentRate.Top = 0.2083333!
        Me.lblPaymentRate.Width = 2.041667!
        '
        'Label500
        '
        Me.Label500.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label500.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label500.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label500.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label500.Height = 0.5!
        Me.Label500.HyperLink = Nothing
        Me.Label500.Left = 2.708333!
        Me.Label500.Name = "Label500"
        Me.Label500.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.Label500.Tag = ""
        Me.Label500.Text = "Start Date - End Date"
        Me.Label500.Top = 0.2083333!
        Me.Label500.Width = 0.7083333!
        '
        'Label501
        '
        Me.Label501.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label501.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label501.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label501.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label501.Height = 0.5!
        Me.Label501.HyperLink = Nothing
        Me.Label501.Left = 4.270833!
        Me.Label501.Name = "Label501"
        Me.Label501.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.Label501.Tag = ""
        Me.Label501.Text = "Hours Per Week"
        Me.Label501.Top = 0.2083333!
        Me.Label501.Width = 0.6041667!
        '
        'Label502
        '
        Me.Label502.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label502.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label502.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label502.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label502.Height = 0.5!
        Me.Label502.HyperLink = Nothing
        Me.Label502.Left = 6.916667!
        Me.Label502.Name = "Label502"
        Me.Label502.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cent" &
    "er"
        Me.Label502.Tag = ""
        Me.Label502.Text = "Other Approved Fixed Fees"
        Me.Label502.Top = 0.2083333!
        Me.Label502.Width = 0.9791667!
        '
        'Footer2
        '
        Me.Footer2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label425, Me.Label407, Me.Label409, Me.Label410, Me.Line411, Me.Line412, Me.Label415, Me.Label417, Me.Label419, Me.Label421, Me.Label427, Me.Line428, Me.Label431, Me.txtComments, Me.Text438, Me.Text439, Me.Line440, Me.Line474, Me.Line492, Me.Line493, Me.Label495, Me.Label496, Me.Label499, Me.CheckBox1, Me.CheckBox3, Me.CheckBox7, Me.CheckBox8, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox2})
        Me.Footer2.Height = 3.4792!
        Me.Footer2.Name = "Footer2"
        '
        'Label425
        '
        Me.Label425.Height = 0.2291667!
        Me.Label425.HyperLink = Nothing
        Me.Label425.Left = 3.0!
        Me.Label425.Name = "Label425"
        Me.Label425.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label425.Tag = ""
        Me.Label425.Text = "Other:"
        Me.Label425.Top = 1.0625!
        Me.Label425.Width = 2.1875!
        '
        'Label407
        '
        Me.Label407.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label407.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label407.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label407.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label407.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label407.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label407.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label407.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label407.Height = 0.2083333!
        Me.Label407.HyperLink = Nothing
        Me.Label407.Left = 0.0!
        Me.Label407.Name = "Label407"
        Me.Label407.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: center"
        Me.Label407.Tag = ""
        Me.Label407.Text = "Type of Action"
        Me.Label407.Top = 0.0!
        Me.Label407.Width = 7.895833!
        '
        'Label409
        '
        Me.Label409.Height = 0.1875!
        Me.Label409.HyperLink = Nothing
        Me.Label409.Left = 0.1986111!
        Me.Label409.Name = "Label409"
        Me.Label409.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label409.Tag = ""
        Me.Label409.Text = "Child Care Approval"
        Me.Label409.Top = 0.2083333!
        Me.Label409.Width = 1.78125!
        '
        'Label410
        '
        Me.Label410.Height = 0.9375!
        Me.Label410.HyperLink = Nothing
        Me.Label410.Left = 0.05208333!
        Me.Label410.Name = "Label410"
        Me.Label410.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label410.Tag = ""
        Me.Label410.Text = resources.GetString("Label410.Text")
        Me.Label410.Top = 0.3958333!
        Me.Label410.Width = 2.447917!
        '
        'Line411
        '
        Me.Line411.Height = 1.708334!
        Me.Line411.Left = 2.583333!
        Me.Line411.LineWeight = 0.0!
        Me.Line411.Name = "Line411"
        Me.Line411.Tag = ""
        Me.Line411.Top = 0.2083333!
        Me.Line411.Width = 0.0!
        Me.Line411.X1 = 2.583333!
        Me.Line411.X2 = 2.583333!
        Me.Line411.Y1 = 0.2083333!
        Me.Line411.Y2 = 1.916667!
        '
        'Line412
        '
        Me.Line412.Height = 1.708334!
        Me.Line412.Left = 5.291667!
        Me.Line412.LineWeight = 0.0!
        Me.Line412.Name = "Line412"
        Me.Line412.Tag = ""
        Me.Line412.Top = 0.2083333!
        Me.Line412.Width = 0.0!
        Me.Line412.X1 = 5.291667!
        Me.Line412.X2 = 5.291667!
        Me.Line412.Y1 = 0.2083333!
        Me.Line412.Y2 = 1.916667!
        '
        'Label415
        '
        Me.Label415.Height = 0.3541667!
        Me.Label415.HyperLink = Nothing
        Me.Label415.Left = 2.805556!
        Me.Label415.Name = "Label415"
        Me.Label415.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label415.Tag = ""
        Me.Label415.Text = "Reauthorization/Extension/Change"
        Me.Label415.Top = 0.2083333!
        Me.Label415.Width = 2.375!
        '
        'Label417
        '
        Me.Label417.Height = 0.1875!
        Me.Label417.HyperLink = Nothing
        Me.Label417.Left = 5.5!
        Me.Label417.Name = "Label417"
        Me.Label417.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label417.Tag = ""
        Me.Label417.Text = "Termination"
        Me.Label417.Top = 0.2083333!
        Me.Label417.Width = 1.0!
        '
        'Label419
        '
        Me.Label419.Height = 0.15625!
        Me.Label419.HyperLink = Nothing
        Me.Label419.Left = 3.003472!
        Me.Label419.Name = "Label419"
        Me.Label419.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label419.Tag = ""
        Me.Label419.Text = "Hours/Days"
        Me.Label419.Top = 0.6458333!
        Me.Label419.Width = 2.1875!
        '
        'Label421
        '
        Me.Label421.Height = 0.15625!
        Me.Label421.HyperLink = Nothing
        Me.Label421.Left = 3.003472!
        Me.Label421.Name = "Label421"
        Me.Label421.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label421.Tag = ""
        Me.Label421.Text = "Rate"
        Me.Label421.Top = 0.8541667!
        Me.Label421.Width = 2.1875!
        '
        'Label427
        '
        Me.Label427.Height = 0.4791667!
        Me.Label427.HyperLink = Nothing
        Me.Label427.Left = 5.385417!
        Me.Label427.Name = "Label427"
        Me.Label427.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label427.Tag = ""
        Me.Label427.Text = "The last day the agency above will pay for child care is:"
        Me.Label427.Top = 0.4791667!
        Me.Label427.Width = 1.114583!
        '
        'Line428
        '
        Me.Line428.Height = 1.708334!
        Me.Line428.Left = 0.0!
        Me.Line428.LineWeight = 0.0!
        Me.Line428.Name = "Line428"
        Me.Line428.Tag = ""
        Me.Line428.Top = 0.2083333!
        Me.Line428.Width = 0.0!
        Me.Line428.X1 = 0.0!
        Me.Line428.X2 = 0.0!
        Me.Line428.Y1 = 0.2083333!
        Me.Line428.Y2 = 1.916667!
        '
        'Label431
        '
        Me.Label431.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label431.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label431.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label431.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label431.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label431.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label431.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label431.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label431.Height = 0.1875!
        Me.Label431.HyperLink = Nothing
        Me.Label431.Left = 0.0!
        Me.Label431.Name = "Label431"
        Me.Label431.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.Label431.Tag = ""
        Me.Label431.Text = "COMMENTS"
        Me.Label431.Top = 1.916667!
        Me.Label431.Width = 7.895833!
        '
        'txtComments
        '
        Me.txtComments.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtComments.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtComments.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtComments.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtComments.DataField = "Comments"
        Me.txtComments.Height = 1.375!
        Me.txtComments.Left = 0.0!
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left"
        Me.txtComments.Tag = ""
        Me.txtComments.Text = "Comments"
        Me.txtComments.Top = 2.104167!
        Me.txtComments.Width = 7.895833!
        '
        'Text438
        '
        Me.Text438.DataField = "LastDayOfService"
        Me.Text438.Height = 0.1666667!
        Me.Text438.Left = 5.416667!
        Me.Text438.Name = "Text438"
        Me.Text438.OutputFormat = resources.GetString("Text438.OutputFormat")
        Me.Text438.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text438.Tag = ""
        Me.Text438.Text = "LastDayOfService"
        Me.Text438.Top = 1.0!
        Me.Text438.Width = 0.8125!
        '
        'Text439
        '
        Me.Text439.DataField = "TypeOfChangeOtherDescription"
        Me.Text439.Height = 0.15625!
        Me.Text439.Left = 3.354167!
        Me.Text439.Name = "Text439"
        Me.Text439.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text439.Tag = ""
        Me.Text439.Text = "TypeOfChangeOtherDescription"
        Me.Text439.Top = 1.0625!
        Me.Text439.Width = 1.833333!
        '
        'Line440
        '
        Me.Line440.Height = 0.0!
        Me.Line440.Left = 3.322917!
        Me.Line440.LineWeight = 0.0!
        Me.Line440.Name = "Line440"
        Me.Line440.Tag = ""
        Me.Line440.Top = 1.208333!
        Me.Line440.Width = 1.854166!
        Me.Line440.X1 = 3.322917!
        Me.Line440.X2 = 5.177083!
        Me.Line440.Y1 = 1.208333!
        Me.Line440.Y2 = 1.208333!
        '
        'Line474
        '
        Me.Line474.Height = 1.708334!
        Me.Line474.Left = 7.895833!
        Me.Line474.LineWeight = 0.0!
        Me.Line474.Name = "Line474"
        Me.Line474.Tag = ""
        Me.Line474.Top = 0.2083333!
        Me.Line474.Width = 0.0!
        Me.Line474.X1 = 7.895833!
        Me.Line474.X2 = 7.895833!
        Me.Line474.Y1 = 0.2083333!
        Me.Line474.Y2 = 1.916667!
        '
        'Line492
        '
        Me.Line492.Height = 0.0!
        Me.Line492.Left = 5.416667!
        Me.Line492.LineWeight = 0.0!
        Me.Line492.Name = "Line492"
        Me.Line492.Tag = ""
        Me.Line492.Top = 1.166667!
        Me.Line492.Width = 1.083333!
        Me.Line492.X1 = 5.416667!
        Me.Line492.X2 = 6.5!
        Me.Line492.Y1 = 1.166667!
        Me.Line492.Y2 = 1.166667!
        '
        'Line493
        '
        Me.Line493.Height = 1.708334!
        Me.Line493.Left = 6.583333!
        Me.Line493.LineWeight = 0.0!
        Me.Line493.Name = "Line493"
        Me.Line493.Tag = ""
        Me.Line493.Top = 0.2083333!
        Me.Line493.Width = 0.0!
        Me.Line493.X1 = 6.583333!
        Me.Line493.X2 = 6.583333!
        Me.Line493.Y1 = 0.2083333!
        Me.Line493.Y2 = 1.916667!
        '
        'Label495
        '
        Me.Label495.Height = 0.1875!
        Me.Label495.HyperLink = Nothing
        Me.Label495.Left = 6.822917!
        Me.Label495.Name = "Label495"
        Me.Label495.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label495.Tag = ""
        Me.Label495.Text = "Denial"
        Me.Label495.Top = 0.2083333!
        Me.Label495.Width = 1.0!
        '
        'Label496
        '
        Me.Label496.Height = 0.8958333!
        Me.Label496.HyperLink = Nothing
        Me.Label496.Left = 6.708333!
        Me.Label496.Name = "Label496"
        Me.Label496.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label496.Tag = ""
        Me.Label496.Text = "The participant's request for child care services has been denied."
        Me.Label496.Top = 0.4791667!
        Me.Label496.Width = 1.114583!
        '
        'Label499
        '
        Me.Label499.Height = 0.5416667!
        Me.Label499.HyperLink = Nothing
        Me.Label499.Left = 0.1986111!
        Me.Label499.Name = "Label499"
        Me.Label499.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: norma" &
    "l; text-align: left"
        Me.Label499.Tag = ""
        Me.Label499.Text = "If child care is approved for 30 days or less or will end within 30 days, no furth" &
    "er notice will be sent."
        Me.Label499.Top = 1.375!
        Me.Label499.Width = 2.302083!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "InitialApproval"
        Me.CheckBox1.Height = 0.125!
        Me.CheckBox1.Left = 0.03!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 0.23!
        Me.CheckBox1.Width = 0.1667!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "Change"
        Me.CheckBox3.Height = 0.125!
        Me.CheckBox3.Left = 2.6458!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 0.23!
        Me.CheckBox3.Width = 0.1667!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "Terminated"
        Me.CheckBox7.Height = 0.125!
        Me.CheckBox7.Left = 5.33!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox1"
        Me.CheckBox7.Top = 0.23!
        Me.CheckBox7.Width = 0.1667!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "Denied"
        Me.CheckBox8.Height = 0.125!
        Me.CheckBox8.Left = 6.63!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox1"
        Me.CheckBox8.Top = 0.23!
        Me.CheckBox8.Width = 0.1667!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "ChangeHours"
        Me.CheckBox4.Height = 0.125!
        Me.CheckBox4.Left = 2.844!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox1"
        Me.CheckBox4.Top = 0.66!
        Me.CheckBox4.Width = 0.1667!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "ChangeRate"
        Me.CheckBox5.Height = 0.125!
        Me.CheckBox5.Left = 2.844!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox1"
        Me.CheckBox5.Top = 0.86!
        Me.CheckBox5.Width = 0.1667!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "ChangeOther"
        Me.CheckBox6.Height = 0.125!
        Me.CheckBox6.Left = 2.844!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox1"
        Me.CheckBox6.Top = 1.08!
        Me.CheckBox6.Width = 0.1667!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "InitialApproval30Days"
        Me.CheckBox2.Height = 0.125!
        Me.CheckBox2.Left = 0.03!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 1.4!
        Me.CheckBox2.Width = 0.1667!
        '
        'FamilyNOAReport_DALLAFEN_ELRATIA_ST106
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_ELRATIA_ST106]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.272!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.283!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.92!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.Header2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.Footer2)
        Me.Sections.Add(Me.Footer1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 1" &
            "0pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label317, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateOfNotice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text503, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label504, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label505, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text506, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text507, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFixedFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label437, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label349, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label390, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label391, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label395, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyRepresentative, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParticipantName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label512, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label515, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDaysHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPaymentRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label501, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label502, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label425, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label407, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label409, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label410, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label421, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label427, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label431, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text438, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text439, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label495, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label499, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
