Partial Public Class AttendanceSheetReport_VALSATRO
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_VALSATRO))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        '
        'txtTotalRegMonHours
        '
        Me.txtTotalRegMonHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegMonHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegMonHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegMonHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegMonHours.DataField = "rMonHours"
        Me.txtTotalRegMonHours.Height = 0.1666667!
        Me.txtTotalRegMonHours.Left = 2.15625!
        Me.txtTotalRegMonHours.Name = "txtTotalRegMonHours"
        Me.txtTotalRegMonHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtTotalRegMonHours.Tag = ""
        Me.txtTotalRegMonHours.Text = "rMonHours"
        Me.txtTotalRegMonHours.Top = 2.416667!
        Me.txtTotalRegMonHours.Width = 0.875!
        '
        'txtTotalRegWedHours
        '
        Me.txtTotalRegWedHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegWedHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegWedHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegWedHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegWedHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegWedHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegWedHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegWedHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegWedHours.DataField = "rWedHours"
        Me.txtTotalRegWedHours.Height = 0.1666667!
        Me.txtTotalRegWedHours.Left = 3.90625!
        Me.txtTotalRegWedHours.Name = "txtTotalRegWedHours"
        Me.txtTotalRegWedHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtTotalRegWedHours.Tag = ""
        Me.txtTotalRegWedHours.Text = "rWedHours"
        Me.txtTotalRegWedHours.Top = 2.416667!
        Me.txtTotalRegWedHours.Width = 0.875!
        '
        'txtTotalRegFriHours
        '
        Me.txtTotalRegFriHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegFriHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegFriHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegFriHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegFriHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegFriHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegFriHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalRegFriHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalRegFriHours.DataField = "rFriHours"
        Me.txtTotalRegFriHours.Height = 0.1666667!
        Me.txtTotalRegFriHours.Left = 5.65625!
        Me.txtTotalRegFriHours.Name = "txtTotalRegFriHours"
        Me.txtTotalRegFriHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtTotalRegFriHours.Tag = ""
        Me.txtTotalRegFriHours.Text = "rFriHours"
        Me.txtTotalRegFriHours.Top = 2.416667!
        Me.txtTotalRegFriHours.Width = 0.875!
        '
        'txtTotalVacSunHours
        '
        Me.txtTotalVacSunHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSunHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSunHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSunHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSunHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSunHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSunHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSunHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSunHours.DataField = "vSunHours"
        Me.txtTotalVacSunHours.Height = 0.1666667!
        Me.txtTotalVacSunHours.Left = 1.28125!
        Me.txtTotalVacSunHours.Name = "txtTotalVacSunHours"
        Me.txtTotalVacSunHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtTotalVacSunHours.Tag = ""
        Me.txtTotalVacSunHours.Text = "vSunHours"
        Me.txtTotalVacSunHours.Top = 3.541667!
        Me.txtTotalVacSunHours.Width = 0.875!
        '
        'txtTotalVacTueHours
        '
        Me.txtTotalVacTueHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacTueHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacTueHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacTueHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacTueHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacTueHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacTueHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacTueHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacTueHours.DataField = "vTueHours"
        Me.txtTotalVacTueHours.Height = 0.1666667!
        Me.txtTotalVacTueHours.Left = 3.03125!
        Me.txtTotalVacTueHours.Name = "txtTotalVacTueHours"
        Me.txtTotalVacTueHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtTotalVacTueHours.Tag = ""
        Me.txtTotalVacTueHours.Text = "vTueHours"
        Me.txtTotalVacTueHours.Top = 3.541667!
        Me.txtTotalVacTueHours.Width = 0.875!
        '
        'txtTotalVacThuHours
        '
        Me.txtTotalVacThuHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacThuHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacThuHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacThuHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacThuHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacThuHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacThuHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacThuHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacThuHours.DataField = "vThuHours"
        Me.txtTotalVacThuHours.Height = 0.1666667!
        Me.txtTotalVacThuHours.Left = 4.78125!
        Me.txtTotalVacThuHours.Name = "txtTotalVacThuHours"
        Me.txtTotalVacThuHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtTotalVacThuHours.Tag = ""
        Me.txtTotalVacThuHours.Text = "vThuHours"
        Me.txtTotalVacThuHours.Top = 3.541667!
        Me.txtTotalVacThuHours.Width = 0.875!
        '
        'txtTotalVacSatHours
        '
        Me.txtTotalVacSatHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSatHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSatHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSatHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSatHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSatHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSatHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacSatHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacSatHours.DataField = "vSatHours"
        Me.txtTotalVacSatHours.Height = 0.1666667!
        Me.txtTotalVacSatHours.Left = 6.53125!
        Me.txtTotalVacSatHours.Name = "txtTotalVacSatHours"
        Me.txtTotalVacSatHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtTotalVacSatHours.Tag = ""
        Me.txtTotalVacSatHours.Text = "vSatHours"
        Me.txtTotalVacSatHours.Top = 3.541667!
        Me.txtTotalVacSatHours.Width = 0.875!
        '
        'txtTotalVacMonHours
        '
        Me.txtTotalVacMonHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacMonHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacMonHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacMonHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacMonHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacMonHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacMonHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacMonHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacMonHours.DataField = "vMonHours"
        Me.txtTotalVacMonHours.Height = 0.1666667!
        Me.txtTotalVacMonHours.Left = 2.15625!
        Me.txtTotalVacMonHours.Name = "txtTotalVacMonHours"
        Me.txtTotalVacMonHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtTotalVacMonHours.Tag = ""
        Me.txtTotalVacMonHours.Text = "vMonHours"
        Me.txtTotalVacMonHours.Top = 3.541667!
        Me.txtTotalVacMonHours.Width = 0.875!
        '
        'txtTotalVacWedHours
        '
        Me.txtTotalVacWedHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacWedHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacWedHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacWedHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacWedHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacWedHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacWedHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacWedHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacWedHours.DataField = "vWedHours"
        Me.txtTotalVacWedHours.Height = 0.1666667!
        Me.txtTotalVacWedHours.Left = 3.90625!
        Me.txtTotalVacWedHours.Name = "txtTotalVacWedHours"
        Me.txtTotalVacWedHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtTotalVacWedHours.Tag = ""
        Me.txtTotalVacWedHours.Text = "vWedHours"
        Me.txtTotalVacWedHours.Top = 3.541667!
        Me.txtTotalVacWedHours.Width = 0.875!
        '
        'txtTotalVacFriHours
        '
        Me.txtTotalVacFriHours.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacFriHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacFriHours.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacFriHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacFriHours.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacFriHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacFriHours.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTotalVacFriHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalVacFriHours.DataField = "vFriHours"
        Me.txtTotalVacFriHours.Height = 0.1666667!
        Me.txtTotalVacFriHours.Left = 5.65625!
        Me.txtTotalVacFriHours.Name = "txtTotalVacFriHours"
        Me.txtTotalVacFriHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtTotalVacFriHours.Tag = ""
        Me.txtTotalVacFriHours.Text = "vFriHours"
        Me.txtTotalVacFriHours.Top = 3.541667!
        Me.txtTotalVacFriHours.Width = 0.875!
        '
        'Label750
        '
        Me.Label750.Height = 0.1666667!
        Me.Label750.HyperLink = Nothing
        Me.Label750.Left = 0.65625!
        Me.Label750.Name = "Label750"
        Me.Label750.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label750.Tag = ""
        Me.Label750.Text = "Total Hours"
        Me.Label750.Top = 3.541667!
        Me.Label750.Width = 0.6041667!
        '
        'Label751
        '
        Me.Label751.Height = 0.1666667!
        Me.Label751.HyperLink = Nothing
        Me.Label751.Left = 0.65625!
        Me.Label751.Name = "Label751"
        Me.Label751.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label751.Tag = ""
        Me.Label751.Text = "Total Hours"
        Me.Label751.Top = 2.416667!
        Me.Label751.Width = 0.6041667!
        '
        'Label684
        '
        Me.Label684.Height = 0.1666667!
        Me.Label684.HyperLink = Nothing
        Me.Label684.Left = 0.812!
        Me.Label684.Name = "Label684"
        Me.Label684.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label684.Tag = ""
        Me.Label684.Text = "Schedule Start Date:"
        Me.Label684.Top = 0.083!
        Me.Label684.Width = 1.208333!
        '
        'SortByLastNameHeader
        '
        Me.SortByLastNameHeader.DataField = "SortByLastName"
        Me.SortByLastNameHeader.Height = 0.0!
        Me.SortByLastNameHeader.Name = "SortByLastNameHeader"
        '
        'SortByLastNameFooter
        '
        Me.SortByLastNameFooter.Height = 0.0!
        Me.SortByLastNameFooter.Name = "SortByLastNameFooter"
        '
        'SortByFirstNameHeader
        '
        Me.SortByFirstNameHeader.DataField = "SortByFirstName"
        Me.SortByFirstNameHeader.Height = 0.0!
        Me.SortByFirstNameHeader.Name = "SortByFirstNameHeader"
        '
        'SortByFirstNameFooter
        '
        Me.SortByFirstNameFooter.Height = 0.0!
        Me.SortByFirstNameFooter.Name = "SortByFirstNameFooter"
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'ChildLastNameHeader
        '
        Me.ChildLastNameHeader.DataField = "ChildLastName"
        Me.ChildLastNameHeader.Height = 0.0!
        Me.ChildLastNameHeader.Name = "ChildLastNameHeader"
        '
        'ChildLastNameFooter
        '
        Me.ChildLastNameFooter.Height = 0.0!
        Me.ChildLastNameFooter.Name = "ChildLastNameFooter"
        '
        'ChildFirstNameHeader
        '
        Me.ChildFirstNameHeader.DataField = "ChildFirstName"
        Me.ChildFirstNameHeader.Height = 0.0!
        Me.ChildFirstNameHeader.Name = "ChildFirstNameHeader"
        '
        'ChildFirstNameFooter
        '
        Me.ChildFirstNameFooter.Height = 0.0!
        Me.ChildFirstNameFooter.Name = "ChildFirstNameFooter"
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.0!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Height = 0.0!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        '
        'ProgramNameHeader
        '
        Me.ProgramNameHeader.DataField = "ProgramName"
        Me.ProgramNameHeader.Height = 0.0!
        Me.ProgramNameHeader.Name = "ProgramNameHeader"
        '
        'ProgramNameFooter
        '
        Me.ProgramNameFooter.Height = 0.0!
        Me.ProgramNameFooter.Name = "ProgramNameFooter"
        '
        'YearHeader
        '
        Me.YearHeader.DataField = "Year"
        Me.YearHeader.Height = 0.0!
        Me.YearHeader.Name = "YearHeader"
        '
        'YearFooter
        '
        Me.YearFooter.Height = 0.0!
        Me.YearFooter.Name = "YearFooter"
        '
        'AttendanceSheetReport_VALSATRO
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_VALSATRO]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 14.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramNameHeader)
        Me.Sections.Add(Me.YearHeader)
        Me.Sections.Add(Me.MonthHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.MonthFooter)
        Me.Sections.Add(Me.YearFooter)
        Me.Sections.Add(Me.ProgramNameFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderNameProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" &
            "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label678, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label682, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label753, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label689, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label699, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label666, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistInitials, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegTue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacTue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegThu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacThu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegFri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacFri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label686, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label688, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label690, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label692, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label694, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label701, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label702, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label724, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label725, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label726, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label727, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label728, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label729, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label730, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label732, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label733, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRegSunHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRegTueHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRegThuHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRegSatHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRegMonHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRegWedHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRegFriHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVacSunHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVacTueHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVacThuHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVacSatHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVacMonHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVacWedHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalVacFriHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label750, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label751, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label684, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
