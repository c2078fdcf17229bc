<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_CALNEREL
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ' NOTE: The following procedure is required by the ActiveReports Designer
    ' It can be modified using the ActiveReports Designer.
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceSheetReport_CALNEREL))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtDayOfWeek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line416 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line421 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramDisplayHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramDisplayFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label511 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label623 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label616 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonthName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box445 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box507 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label508 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line512 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line513 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line514 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line515 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line527 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line529 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line586 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtRegTue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegThu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegMon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegWed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegFri = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label464 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label466 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label468 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label496 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line611 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line502 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line503 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line504 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line505 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label613 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line617 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line618 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line622 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label624 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label625 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label626 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label627 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text631 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text632 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text634 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text635 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text636 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label646 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line647 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line649 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line650 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line651 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line652 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtClassroomName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblProviderInitials = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblChildID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line506 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line653 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box478 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Text580 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box544 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line548 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label550 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label551 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line571 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TimeSheetID = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtDayOfWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label623, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegTue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegThu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegWed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegFri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label624, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label625, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label627, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text631, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text632, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text635, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text636, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label646, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroomName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderInitials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text580, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label550, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label551, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDayOfWeek, Me.txtCalendarDate, Me.Box325, Me.Line414, Me.Line415, Me.Line416, Me.Line419, Me.Line420, Me.Line421, Me.Line422, Me.txtHasService})
        Me.Detail.Height = 0.3020834!
        Me.Detail.Name = "Detail"
        '
        'txtDayOfWeek
        '
        Me.txtDayOfWeek.DataField = "DayOfWeek"
        Me.txtDayOfWeek.Height = 0.1458333!
        Me.txtDayOfWeek.Left = 0.0!
        Me.txtDayOfWeek.Name = "txtDayOfWeek"
        Me.txtDayOfWeek.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtDayOfWeek.Tag = ""
        Me.txtDayOfWeek.Text = "DayOfWeek"
        Me.txtDayOfWeek.Top = 0.01041669!
        Me.txtDayOfWeek.Width = 0.375!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 0.375!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.OutputFormat = resources.GetString("txtCalendarDate.OutputFormat")
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.0!
        Me.txtCalendarDate.Width = 0.5833333!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.3!
        Me.Box325.Left = 0.0!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0.0!
        Me.Box325.Width = 7.5!
        '
        'Line414
        '
        Me.Line414.Height = 0.3!
        Me.Line414.Left = 0.375!
        Me.Line414.LineWeight = 0.0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0.0!
        Me.Line414.Width = 0.0!
        Me.Line414.X1 = 0.375!
        Me.Line414.X2 = 0.375!
        Me.Line414.Y1 = 0.0!
        Me.Line414.Y2 = 0.3!
        '
        'Line415
        '
        Me.Line415.Height = 0.3!
        Me.Line415.Left = 0.9583333!
        Me.Line415.LineWeight = 0.0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0.0!
        Me.Line415.Width = 0.0!
        Me.Line415.X1 = 0.9583333!
        Me.Line415.X2 = 0.9583333!
        Me.Line415.Y1 = 0.0!
        Me.Line415.Y2 = 0.3!
        '
        'Line416
        '
        Me.Line416.Height = 0.3!
        Me.Line416.Left = 1.655556!
        Me.Line416.LineWeight = 0.0!
        Me.Line416.Name = "Line416"
        Me.Line416.Tag = ""
        Me.Line416.Top = 0.0!
        Me.Line416.Width = 0.0004440546!
        Me.Line416.X1 = 1.655556!
        Me.Line416.X2 = 1.656!
        Me.Line416.Y1 = 0.0!
        Me.Line416.Y2 = 0.3!
        '
        'Line419
        '
        Me.Line419.Height = 0.3!
        Me.Line419.Left = 3.468055!
        Me.Line419.LineWeight = 0.0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0.0!
        Me.Line419.Width = 0.0!
        Me.Line419.X1 = 3.468055!
        Me.Line419.X2 = 3.468055!
        Me.Line419.Y1 = 0.0!
        Me.Line419.Y2 = 0.3!
        '
        'Line420
        '
        Me.Line420.Height = 0.3!
        Me.Line420.Left = 4.165972!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0.0!
        Me.Line420.Width = 0.0!
        Me.Line420.X1 = 4.165972!
        Me.Line420.X2 = 4.165972!
        Me.Line420.Y1 = 0.0!
        Me.Line420.Y2 = 0.3!
        '
        'Line421
        '
        Me.Line421.Height = 0.3!
        Me.Line421.Left = 6.0!
        Me.Line421.LineWeight = 0.0!
        Me.Line421.Name = "Line421"
        Me.Line421.Tag = ""
        Me.Line421.Top = 0.0!
        Me.Line421.Width = 0.0!
        Me.Line421.X1 = 6.0!
        Me.Line421.X2 = 6.0!
        Me.Line421.Y1 = 0.0!
        Me.Line421.Y2 = 0.3!
        '
        'Line422
        '
        Me.Line422.Height = 0.3!
        Me.Line422.Left = 6.75!
        Me.Line422.LineWeight = 0.0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0.0!
        Me.Line422.Width = 0.0!
        Me.Line422.X1 = 6.75!
        Me.Line422.X2 = 6.75!
        Me.Line422.Y1 = 0.0!
        Me.Line422.Y2 = 0.3!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 3.042!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.146!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'SortByLastNameHeader
        '
        Me.SortByLastNameHeader.CanGrow = False
        Me.SortByLastNameHeader.DataField = "SortByLastName"
        Me.SortByLastNameHeader.Height = 0.0!
        Me.SortByLastNameHeader.KeepTogether = True
        Me.SortByLastNameHeader.Name = "SortByLastNameHeader"
        '
        'SortByLastNameFooter
        '
        Me.SortByLastNameFooter.Height = 0.0!
        Me.SortByLastNameFooter.Name = "SortByLastNameFooter"
        '
        'SortByFirstNameHeader
        '
        Me.SortByFirstNameHeader.CanGrow = False
        Me.SortByFirstNameHeader.DataField = "SortByFirstName"
        Me.SortByFirstNameHeader.Height = 0.0!
        Me.SortByFirstNameHeader.KeepTogether = True
        Me.SortByFirstNameHeader.Name = "SortByFirstNameHeader"
        '
        'SortByFirstNameFooter
        '
        Me.SortByFirstNameFooter.Height = 0.0!
        Me.SortByFirstNameFooter.Name = "SortByFirstNameFooter"
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.CanGrow = False
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.KeepTogether = True
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.txtProviderAddress, Me.txtProviderCityStateZip})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.292!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.2083333!
        Me.txtProviderName.Left = 0.16!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.746!
        Me.txtProviderName.Width = 3.75!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2]"
        Me.txtProviderAddress.Height = 0.25!
        Me.txtProviderAddress.Left = 0.16!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.txtProviderAddress.Top = 0.958!
        Me.txtProviderAddress.Width = 3.75!
        '
        'txtProviderCityStateZip
        '
        Me.txtProviderCityStateZip.DataField = "=[ProviderCity] + "", "" + [ProviderState] + "" "" + [ProviderZipCode]"
        Me.txtProviderCityStateZip.Height = 0.2083333!
        Me.txtProviderCityStateZip.Left = 0.16!
        Me.txtProviderCityStateZip.Name = "txtProviderCityStateZip"
        Me.txtProviderCityStateZip.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtProviderCityStateZip.Tag = ""
        Me.txtProviderCityStateZip.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.txtProviderCityStateZip.Top = 1.206!
        Me.txtProviderCityStateZip.Width = 3.75!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'ChildLastNameHeader
        '
        Me.ChildLastNameHeader.CanGrow = False
        Me.ChildLastNameHeader.DataField = "ChildLastName"
        Me.ChildLastNameHeader.Height = 0.0!
        Me.ChildLastNameHeader.KeepTogether = True
        Me.ChildLastNameHeader.Name = "ChildLastNameHeader"
        '
        'ChildLastNameFooter
        '
        Me.ChildLastNameFooter.Height = 0.0!
        Me.ChildLastNameFooter.Name = "ChildLastNameFooter"
        '
        'ChildFirstNameHeader
        '
        Me.ChildFirstNameHeader.CanGrow = False
        Me.ChildFirstNameHeader.DataField = "ChildFirstName"
        Me.ChildFirstNameHeader.Height = 0.0!
        Me.ChildFirstNameHeader.KeepTogether = True
        Me.ChildFirstNameHeader.Name = "ChildFirstNameHeader"
        '
        'ChildFirstNameFooter
        '
        Me.ChildFirstNameFooter.Height = 0.0!
        Me.ChildFirstNameFooter.Name = "ChildFirstNameFooter"
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.CanGrow = False
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.0!
        Me.ScheduleIDHeader.KeepTogether = True
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Height = 0.0!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        '
        'ProgramDisplayHeader
        '
        Me.ProgramDisplayHeader.CanGrow = False
        Me.ProgramDisplayHeader.DataField = "ProgramDisplay"
        Me.ProgramDisplayHeader.Height = 0.0!
        Me.ProgramDisplayHeader.KeepTogether = True
        Me.ProgramDisplayHeader.Name = "ProgramDisplayHeader"
        '
        'ProgramDisplayFooter
        '
        Me.ProgramDisplayFooter.Height = 0.0!
        Me.ProgramDisplayFooter.Name = "ProgramDisplayFooter"
        '
        'ScheduleYearHeader
        '
        Me.ScheduleYearHeader.CanGrow = False
        Me.ScheduleYearHeader.DataField = "ScheduleYear"
        Me.ScheduleYearHeader.Height = 0.0!
        Me.ScheduleYearHeader.KeepTogether = True
        Me.ScheduleYearHeader.Name = "ScheduleYearHeader"
        '
        'ScheduleYearFooter
        '
        Me.ScheduleYearFooter.Height = 0.0!
        Me.ScheduleYearFooter.Name = "ScheduleYearFooter"
        Me.ScheduleYearFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.CanGrow = False
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label510, Me.Label511, Me.Label623, Me.Label616, Me.txtChildName, Me.txtAgencyName, Me.txtMonthName, Me.Box445, Me.txtChildAge, Me.Line476, Me.Label481, Me.Label484, Me.Line485, Me.Label487, Me.Label493, Me.Box507, Me.Label508, Me.Line512, Me.Line513, Me.Line514, Me.Line515, Me.Line527, Me.Line529, Me.Line586, Me.txtRegTue, Me.txtRegThu, Me.txtRegMon, Me.txtRegWed, Me.txtRegFri, Me.Label464, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label496, Me.Line611, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Label613, Me.Line617, Me.Line618, Me.Line622, Me.Label624, Me.Label625, Me.Label626, Me.Label627, Me.Text631, Me.Text632, Me.Text634, Me.Text635, Me.Text636, Me.Label646, Me.Line647, Me.Line649, Me.Line650, Me.Line651, Me.Line652, Me.txtFamilyID, Me.txtClassroomName, Me.txtProvider, Me.lblProviderInitials, Me.lblChildID, Me.txtChildID, Me.Line1, Me.Line2, Me.Label1, Me.TextBox1, Me.Box530, Me.Line506, Me.Line653, Me.Box478, Me.Shape1, Me.Box479})
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 2.364583!
        Me.ScheduleMonthHeader.KeepTogether = True
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'Label510
        '
        Me.Label510.Height = 0.1666667!
        Me.Label510.HyperLink = Nothing
        Me.Label510.Left = 0.0!
        Me.Label510.Name = "Label510"
        Me.Label510.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label510.Tag = ""
        Me.Label510.Text = "Day"
        Me.Label510.Top = 2.051667!
        Me.Label510.Width = 0.375!
        '
        'Label511
        '
        Me.Label511.Height = 0.1666667!
        Me.Label511.HyperLink = Nothing
        Me.Label511.Left = 0.375!
        Me.Label511.Name = "Label511"
        Me.Label511.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label511.Tag = ""
        Me.Label511.Text = "Date"
        Me.Label511.Top = 2.051667!
        Me.Label511.Width = 0.5833333!
        '
        'Label623
        '
        Me.Label623.Height = 0.1666667!
        Me.Label623.HyperLink = Nothing
        Me.Label623.Left = 0.9583333!
        Me.Label623.Name = "Label623"
        Me.Label623.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label623.Tag = ""
        Me.Label623.Text = "Time-In"
        Me.Label623.Top = 2.051667!
        Me.Label623.Width = 0.6979167!
        '
        'Label616
        '
        Me.Label616.Height = 0.3333333!
        Me.Label616.HyperLink = Nothing
        Me.Label616.Left = 4.166667!
        Me.Label616.Name = "Label616"
        Me.Label616.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label616.Tag = ""
        Me.Label616.Text = "                                                 "
        Me.Label616.Top = 1.968333!
        Me.Label616.Width = 1.832639!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.4791665!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.489!
        Me.txtChildName.Width = 2.020833!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2916667!
        Me.txtAgencyName.Left = 0.025!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: center"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.0!
        Me.txtAgencyName.Width = 7.5!
        '
        'txtMonthName
        '
        Me.txtMonthName.DataField = "MonthName"
        Me.txtMonthName.Height = 0.2708333!
        Me.txtMonthName.Left = 0.0!
        Me.txtMonthName.Name = "txtMonthName"
        Me.txtMonthName.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: center"
        Me.txtMonthName.Tag = ""
        Me.txtMonthName.Text = "MonthName"
        Me.txtMonthName.Top = 0.2083333!
        Me.txtMonthName.Width = 7.5!
        '
        'Box445
        '
        Me.Box445.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box445.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Height = 0.05208333!
        Me.Box445.Left = 0.0!
        Me.Box445.Name = "Box445"
        Me.Box445.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box445.Tag = ""
        Me.Box445.Top = 2.301667!
        Me.Box445.Width = 7.5!
        '
        'txtChildAge
        '
        Me.txtChildAge.DataField = "ChildAge"
        Me.txtChildAge.Height = 0.1666667!
        Me.txtChildAge.Left = 4.984!
        Me.txtChildAge.Name = "txtChildAge"
        Me.txtChildAge.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtChildAge.Tag = ""
        Me.txtChildAge.Text = "ChildAge"
        Me.txtChildAge.Top = 0.4990001!
        Me.txtChildAge.Width = 0.66875!
        '
        'Line476
        '
        Me.Line476.Height = 0.0!
        Me.Line476.Left = 0.0!
        Me.Line476.LineWeight = 0.0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 0.6768333!
        Me.Line476.Width = 7.5!
        Me.Line476.X1 = 0.0!
        Me.Line476.X2 = 7.5!
        Me.Line476.Y1 = 0.6768333!
        Me.Line476.Y2 = 0.6768333!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 2.625!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Classroom:"
        Me.Label481.Top = 0.489!
        Me.Label481.Width = 0.6354167!
        '
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 4.692334!
        Me.Label484.Name = "Label484"
        Me.Label484.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label484.Tag = ""
        Me.Label484.Text = "Age:"
        Me.Label484.Top = 0.4990001!
        Me.Label484.Width = 0.2916667!
        '
        'Line485
        '
        Me.Line485.Height = 0.396!
        Me.Line485.Left = 5.708!
        Me.Line485.LineWeight = 0.0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0.479!
        Me.Line485.Width = 0.0!
        Me.Line485.X1 = 5.708!
        Me.Line485.X2 = 5.708!
        Me.Line485.Y1 = 0.479!
        Me.Line485.Y2 = 0.875!
        '
        'Label487
        '
        Me.Label487.Height = 0.1666667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 5.739833!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label487.Tag = ""
        Me.Label487.Text = "Family ID:"
        Me.Label487.Top = 0.5098333!
        Me.Label487.Width = 0.6875!
        '
        'Label493
        '
        Me.Label493.Height = 0.1666667!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 0.0!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Provider:"
        Me.Label493.Top = 0.6970001!
        Me.Label493.Width = 0.6041667!
        '
        'Box507
        '
        Me.Box507.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Height = 0.3333333!
        Me.Box507.Left = 0.0!
        Me.Box507.Name = "Box507"
        Me.Box507.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box507.Tag = ""
        Me.Box507.Top = 1.968333!
        Me.Box507.Width = 7.5!
        '
        'Label508
        '
        Me.Label508.Height = 0.2916667!
        Me.Label508.HyperLink = Nothing
        Me.Label508.Left = 6.0!
        Me.Label508.Name = "Label508"
        Me.Label508.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label508.Tag = ""
        Me.Label508.Text = "Reason for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Absence"
        Me.Label508.Top = 1.989167!
        Me.Label508.Width = 0.75!
        '
        'Line512
        '
        Me.Line512.Height = 0.385417!
        Me.Line512.Left = 0.375!
        Me.Line512.LineWeight = 0.0!
        Me.Line512.Name = "Line512"
        Me.Line512.Tag = ""
        Me.Line512.Top = 1.968333!
        Me.Line512.Width = 0.0!
        Me.Line512.X1 = 0.375!
        Me.Line512.X2 = 0.375!
        Me.Line512.Y1 = 1.968333!
        Me.Line512.Y2 = 2.35375!
        '
        'Line513
        '
        Me.Line513.Height = 0.385417!
        Me.Line513.Left = 0.9583333!
        Me.Line513.LineWeight = 0.0!
        Me.Line513.Name = "Line513"
        Me.Line513.Tag = ""
        Me.Line513.Top = 1.968333!
        Me.Line513.Width = 0.0!
        Me.Line513.X1 = 0.9583333!
        Me.Line513.X2 = 0.9583333!
        Me.Line513.Y1 = 1.968333!
        Me.Line513.Y2 = 2.35375!
        '
        'Line514
        '
        Me.Line514.Height = 0.385417!
        Me.Line514.Left = 6.0!
        Me.Line514.LineWeight = 0.0!
        Me.Line514.Name = "Line514"
        Me.Line514.Tag = ""
        Me.Line514.Top = 1.968333!
        Me.Line514.Width = 0.0!
        Me.Line514.X1 = 6.0!
        Me.Line514.X2 = 6.0!
        Me.Line514.Y1 = 1.968333!
        Me.Line514.Y2 = 2.35375!
        '
        'Line515
        '
        Me.Line515.Height = 0.385417!
        Me.Line515.Left = 6.75!
        Me.Line515.LineWeight = 0.0!
        Me.Line515.Name = "Line515"
        Me.Line515.Tag = ""
        Me.Line515.Top = 1.968333!
        Me.Line515.Width = 0.0!
        Me.Line515.X1 = 6.75!
        Me.Line515.X2 = 6.75!
        Me.Line515.Y1 = 1.968333!
        Me.Line515.Y2 = 2.35375!
        '
        'Line527
        '
        Me.Line527.Height = 0.3847229!
        Me.Line527.Left = 1.655556!
        Me.Line527.LineWeight = 0.0!
        Me.Line527.Name = "Line527"
        Me.Line527.Tag = ""
        Me.Line527.Top = 1.968333!
        Me.Line527.Width = 0.0!
        Me.Line527.X1 = 1.655556!
        Me.Line527.X2 = 1.655556!
        Me.Line527.Y1 = 1.968333!
        Me.Line527.Y2 = 2.353056!
        '
        'Line529
        '
        Me.Line529.Height = 0.1979166!
        Me.Line529.Left = 4.583!
        Me.Line529.LineWeight = 0.0!
        Me.Line529.Name = "Line529"
        Me.Line529.Tag = ""
        Me.Line529.Top = 0.479!
        Me.Line529.Width = 0.0!
        Me.Line529.X1 = 4.583!
        Me.Line529.X2 = 4.583!
        Me.Line529.Y1 = 0.479!
        Me.Line529.Y2 = 0.6769166!
        '
        'Line586
        '
        Me.Line586.Height = 0.0!
        Me.Line586.Left = 0.0!
        Me.Line586.LineWeight = 0.0!
        Me.Line586.Name = "Line586"
        Me.Line586.Tag = ""
        Me.Line586.Top = 0.87475!
        Me.Line586.Width = 7.5!
        Me.Line586.X1 = 0.0!
        Me.Line586.X2 = 7.5!
        Me.Line586.Y1 = 0.87475!
        Me.Line586.Y2 = 0.87475!
        '
        'txtRegTue
        '
        Me.txtRegTue.DataField = "RegTue"
        Me.txtRegTue.Height = 0.2916667!
        Me.txtRegTue.Left = 2.192833!
        Me.txtRegTue.Name = "txtRegTue"
        Me.txtRegTue.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegTue.Tag = ""
        Me.txtRegTue.Text = "RegTue"
        Me.txtRegTue.Top = 1.0725!
        Me.txtRegTue.Width = 1.296167!
        '
        'txtRegThu
        '
        Me.txtRegThu.DataField = "RegThu"
        Me.txtRegThu.Height = 0.2916667!
        Me.txtRegThu.Left = 5.0!
        Me.txtRegThu.Name = "txtRegThu"
        Me.txtRegThu.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegThu.Tag = ""
        Me.txtRegThu.Text = "RegThu"
        Me.txtRegThu.Top = 1.0515!
        Me.txtRegThu.Width = 1.259834!
        '
        'txtRegMon
        '
        Me.txtRegMon.DataField = "RegMon"
        Me.txtRegMon.Height = 0.2916667!
        Me.txtRegMon.Left = 1.103833!
        Me.txtRegMon.Name = "txtRegMon"
        Me.txtRegMon.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegMon.Tag = ""
        Me.txtRegMon.Text = "RegMon"
        Me.txtRegMon.Top = 1.0725!
        Me.txtRegMon.Width = 1.047333!
        '
        'txtRegWed
        '
        Me.txtRegWed.DataField = "RegWed"
        Me.txtRegWed.Height = 0.2916667!
        Me.txtRegWed.Left = 3.530834!
        Me.txtRegWed.Name = "txtRegWed"
        Me.txtRegWed.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegWed.Tag = ""
        Me.txtRegWed.Text = "RegWed"
        Me.txtRegWed.Top = 1.0725!
        Me.txtRegWed.Width = 1.427!
        '
        'txtRegFri
        '
        Me.txtRegFri.DataField = "RegFri"
        Me.txtRegFri.Height = 0.2916667!
        Me.txtRegFri.Left = 6.301834!
        Me.txtRegFri.Name = "txtRegFri"
        Me.txtRegFri.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtRegFri.Tag = ""
        Me.txtRegFri.Text = "RegFri"
        Me.txtRegFri.Top = 1.0515!
        Me.txtRegFri.Width = 1.198167!
        '
        'Label464
        '
        Me.Label464.Height = 0.1666667!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 1.083!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label464.Tag = ""
        Me.Label464.Text = "MON"
        Me.Label464.Top = 0.8850001!
        Me.Label464.Width = 1.089!
        '
        'Label465
        '
        Me.Label465.Height = 0.1666667!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 2.172!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label465.Tag = ""
        Me.Label465.Text = "TUES"
        Me.Label465.Top = 0.8850001!
        Me.Label465.Width = 1.337833!
        '
        'Label466
        '
        Me.Label466.Height = 0.1666667!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 3.51!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label466.Tag = ""
        Me.Label466.Text = "WED"
        Me.Label466.Top = 0.8850001!
        Me.Label466.Width = 1.468667!
        '
        'Label467
        '
        Me.Label467.Height = 0.1666667!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 4.979167!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label467.Tag = ""
        Me.Label467.Text = "THU"
        Me.Label467.Top = 0.8640001!
        Me.Label467.Width = 1.3015!
        '
        'Label468
        '
        Me.Label468.Height = 0.1666667!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 6.281!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label468.Tag = ""
        Me.Label468.Text = "FRI"
        Me.Label468.Top = 0.8640001!
        Me.Label468.Width = 1.219!
        '
        'Label496
        '
        Me.Label496.Height = 0.1666667!
        Me.Label496.HyperLink = Nothing
        Me.Label496.Left = 0.04166668!
        Me.Label496.Name = "Label496"
        Me.Label496.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label496.Tag = ""
        Me.Label496.Text = "Regular Schedule"
        Me.Label496.Top = 1.114!
        Me.Label496.Width = 0.9583333!
        '
        'Line611
        '
        Me.Line611.Height = 0.4999999!
        Me.Line611.Left = 1.083!
        Me.Line611.LineWeight = 0.0!
        Me.Line611.Name = "Line611"
        Me.Line611.Tag = ""
        Me.Line611.Top = 0.8850001!
        Me.Line611.Width = 0.0!
        Me.Line611.X1 = 1.083!
        Me.Line611.X2 = 1.083!
        Me.Line611.Y1 = 0.8850001!
        Me.Line611.Y2 = 1.385!
        '
        'Line502
        '
        Me.Line502.Height = 0.4999999!
        Me.Line502.Left = 2.172!
        Me.Line502.LineWeight = 0.0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 0.8850001!
        Me.Line502.Width = 0.0!
        Me.Line502.X1 = 2.172!
        Me.Line502.X2 = 2.172!
        Me.Line502.Y1 = 0.8850001!
        Me.Line502.Y2 = 1.385!
        '
        'Line503
        '
        Me.Line503.Height = 0.4999999!
        Me.Line503.Left = 3.51!
        Me.Line503.LineWeight = 0.0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 0.8850001!
        Me.Line503.Width = 0.0!
        Me.Line503.X1 = 3.51!
        Me.Line503.X2 = 3.51!
        Me.Line503.Y1 = 0.8850001!
        Me.Line503.Y2 = 1.385!
        '
        'Line504
        '
        Me.Line504.Height = 0.5209999!
        Me.Line504.Left = 4.979!
        Me.Line504.LineWeight = 0.0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 0.8640001!
        Me.Line504.Width = 0.005000114!
        Me.Line504.X1 = 4.984!
        Me.Line504.X2 = 4.979!
        Me.Line504.Y1 = 0.8640001!
        Me.Line504.Y2 = 1.385!
        '
        'Line505
        '
        Me.Line505.Height = 0.4999998!
        Me.Line505.Left = 6.281!
        Me.Line505.LineWeight = 0.0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 0.8540002!
        Me.Line505.Width = 0.0!
        Me.Line505.X1 = 6.281!
        Me.Line505.X2 = 6.281!
        Me.Line505.Y1 = 0.8540002!
        Me.Line505.Y2 = 1.354!
        '
        'Label613
        '
        Me.Label613.Height = 0.1666667!
        Me.Label613.HyperLink = Nothing
        Me.Label613.Left = 0.0!
        Me.Label613.Name = "Label613"
        Me.Label613.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label613.Tag = ""
        Me.Label613.Text = "Child:"
        Me.Label613.Top = 0.489!
        Me.Label613.Width = 0.4791667!
        '
        'Line617
        '
        Me.Line617.Height = 0.3847229!
        Me.Line617.Left = 3.468055!
        Me.Line617.LineWeight = 0.0!
        Me.Line617.Name = "Line617"
        Me.Line617.Tag = ""
        Me.Line617.Top = 1.968333!
        Me.Line617.Width = 0.0!
        Me.Line617.X1 = 3.468055!
        Me.Line617.X2 = 3.468055!
        Me.Line617.Y1 = 1.968333!
        Me.Line617.Y2 = 2.353056!
        '
        'Line618
        '
        Me.Line618.Height = 0.3847229!
        Me.Line618.Left = 4.165972!
        Me.Line618.LineWeight = 0.0!
        Me.Line618.Name = "Line618"
        Me.Line618.Tag = ""
        Me.Line618.Top = 1.968333!
        Me.Line618.Width = 0.0!
        Me.Line618.X1 = 4.165972!
        Me.Line618.X2 = 4.165972!
        Me.Line618.Y1 = 1.968333!
        Me.Line618.Y2 = 2.353056!
        '
        'Line622
        '
        Me.Line622.Height = 0.363889!
        Me.Line622.Left = 6.0!
        Me.Line622.LineWeight = 0.0!
        Me.Line622.Name = "Line622"
        Me.Line622.Tag = ""
        Me.Line622.Top = 1.988472!
        Me.Line622.Width = 0.0!
        Me.Line622.X1 = 6.0!
        Me.Line622.X2 = 6.0!
        Me.Line622.Y1 = 1.988472!
        Me.Line622.Y2 = 2.352361!
        '
        'Label624
        '
        Me.Label624.Height = 0.1666667!
        Me.Label624.HyperLink = Nothing
        Me.Label624.Left = 2.171528!
        Me.Label624.Name = "Label624"
        Me.Label624.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label624.Tag = ""
        Me.Label624.Text = "Parent Signature"
        Me.Label624.Top = 2.051667!
        Me.Label624.Width = 0.7916667!
        '
        'Label625
        '
        Me.Label625.Height = 0.1666667!
        Me.Label625.HyperLink = Nothing
        Me.Label625.Left = 3.552083!
        Me.Label625.Name = "Label625"
        Me.Label625.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label625.Tag = ""
        Me.Label625.Text = "Time-Out"
        Me.Label625.Top = 2.051667!
        Me.Label625.Width = 0.4895833!
        '
        'Label626
        '
        Me.Label626.Height = 0.1666667!
        Me.Label626.HyperLink = Nothing
        Me.Label626.Left = 4.692361!
        Me.Label626.Name = "Label626"
        Me.Label626.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label626.Tag = ""
        Me.Label626.Text = "Parent Signature"
        Me.Label626.Top = 2.051667!
        Me.Label626.Width = 0.7916667!
        '
        'Label627
        '
        Me.Label627.Height = 0.15625!
        Me.Label627.HyperLink = Nothing
        Me.Label627.Left = 0.0!
        Me.Label627.Name = "Label627"
        Me.Label627.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label627.Tag = ""
        Me.Label627.Text = "Sign in and out exact times on a daily basis with a full legible signature using b" &
    "lack or blue ink only."
        Me.Label627.Top = 1.76!
        Me.Label627.Width = 5.625!
        '
        'Text631
        '
        Me.Text631.DataField = "VacTue"
        Me.Text631.Height = 0.2916667!
        Me.Text631.Left = 2.192833!
        Me.Text631.Name = "Text631"
        Me.Text631.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text631.Tag = ""
        Me.Text631.Text = "VacTue"
        Me.Text631.Top = 1.385!
        Me.Text631.Width = 1.296167!
        '
        'Text632
        '
        Me.Text632.DataField = "VacThu"
        Me.Text632.Height = 0.2916667!
        Me.Text632.Left = 5.0!
        Me.Text632.Name = "Text632"
        Me.Text632.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text632.Tag = ""
        Me.Text632.Text = "VacThu"
        Me.Text632.Top = 1.364!
        Me.Text632.Width = 1.259834!
        '
        'Text634
        '
        Me.Text634.DataField = "VacMon"
        Me.Text634.Height = 0.2916667!
        Me.Text634.Left = 1.103833!
        Me.Text634.Name = "Text634"
        Me.Text634.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text634.Tag = ""
        Me.Text634.Text = "VacMon"
        Me.Text634.Top = 1.385!
        Me.Text634.Width = 1.047333!
        '
        'Text635
        '
        Me.Text635.DataField = "VacWed"
        Me.Text635.Height = 0.2916667!
        Me.Text635.Left = 3.530834!
        Me.Text635.Name = "Text635"
        Me.Text635.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text635.Tag = ""
        Me.Text635.Text = "VacWed"
        Me.Text635.Top = 1.385!
        Me.Text635.Width = 1.427!
        '
        'Text636
        '
        Me.Text636.DataField = "VacFri"
        Me.Text636.Height = 0.2916667!
        Me.Text636.Left = 6.301834!
        Me.Text636.Name = "Text636"
        Me.Text636.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text636.Tag = ""
        Me.Text636.Text = "VacFri"
        Me.Text636.Top = 1.364!
        Me.Text636.Width = 1.198167!
        '
        'Label646
        '
        Me.Label646.Height = 0.1666667!
        Me.Label646.HyperLink = Nothing
        Me.Label646.Left = 0.04166668!
        Me.Label646.Name = "Label646"
        Me.Label646.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label646.Tag = ""
        Me.Label646.Text = "Vacation Schedule"
        Me.Label646.Top = 1.405667!
        Me.Label646.Width = 0.9583333!
        '
        'Line647
        '
        Me.Line647.Height = 0.291667!
        Me.Line647.Left = 1.083!
        Me.Line647.LineWeight = 0.0!
        Me.Line647.Name = "Line647"
        Me.Line647.Tag = ""
        Me.Line647.Top = 1.385!
        Me.Line647.Width = 0.0!
        Me.Line647.X1 = 1.083!
        Me.Line647.X2 = 1.083!
        Me.Line647.Y1 = 1.385!
        Me.Line647.Y2 = 1.676667!
        '
        'Line649
        '
        Me.Line649.Height = 0.291667!
        Me.Line649.Left = 2.172!
        Me.Line649.LineWeight = 0.0!
        Me.Line649.Name = "Line649"
        Me.Line649.Tag = ""
        Me.Line649.Top = 1.385!
        Me.Line649.Width = 0.0!
        Me.Line649.X1 = 2.172!
        Me.Line649.X2 = 2.172!
        Me.Line649.Y1 = 1.385!
        Me.Line649.Y2 = 1.676667!
        '
        'Line650
        '
        Me.Line650.Height = 0.291667!
        Me.Line650.Left = 3.51!
        Me.Line650.LineWeight = 0.0!
        Me.Line650.Name = "Line650"
        Me.Line650.Tag = ""
        Me.Line650.Top = 1.385!
        Me.Line650.Width = 0.0!
        Me.Line650.X1 = 3.51!
        Me.Line650.X2 = 3.51!
        Me.Line650.Y1 = 1.385!
        Me.Line650.Y2 = 1.676667!
        '
        'Line651
        '
        Me.Line651.Height = 0.312667!
        Me.Line651.Left = 4.979!
        Me.Line651.LineWeight = 0.0!
        Me.Line651.Name = "Line651"
        Me.Line651.Tag = ""
        Me.Line651.Top = 1.364!
        Me.Line651.Width = 0.005000114!
        Me.Line651.X1 = 4.984!
        Me.Line651.X2 = 4.979!
        Me.Line651.Y1 = 1.364!
        Me.Line651.Y2 = 1.676667!
        '
        'Line652
        '
        Me.Line652.Height = 0.3230001!
        Me.Line652.Left = 6.281!
        Me.Line652.LineWeight = 0.0!
        Me.Line652.Name = "Line652"
        Me.Line652.Tag = ""
        Me.Line652.Top = 1.354!
        Me.Line652.Width = 0.0!
        Me.Line652.X1 = 6.281!
        Me.Line652.X2 = 6.281!
        Me.Line652.Y1 = 1.354!
        Me.Line652.Y2 = 1.677!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 6.344!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.489!
        Me.txtFamilyID.Width = 1.0!
        '
        'txtClassroomName
        '
        Me.txtClassroomName.DataField = "ClassName"
        Me.txtClassroomName.Height = 0.1659722!
        Me.txtClassroomName.Left = 3.270833!
        Me.txtClassroomName.Name = "txtClassroomName"
        Me.txtClassroomName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtClassroomName.Tag = ""
        Me.txtClassroomName.Text = "ClassName"
        Me.txtClassroomName.Top = 0.489!
        Me.txtClassroomName.Width = 1.239583!
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "ProviderName"
        Me.txtProvider.Height = 0.1666667!
        Me.txtProvider.Left = 0.6458333!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 0.6970001!
        Me.txtProvider.Width = 2.625167!
        '
        'lblProviderInitials
        '
        Me.lblProviderInitials.Height = 0.2916667!
        Me.lblProviderInitials.HyperLink = Nothing
        Me.lblProviderInitials.Left = 6.885417!
        Me.lblProviderInitials.Name = "lblProviderInitials"
        Me.lblProviderInitials.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.lblProviderInitials.Tag = ""
        Me.lblProviderInitials.Text = "Provider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Initials"
        Me.lblProviderInitials.Top = 1.989167!
        Me.lblProviderInitials.Width = 0.5208333!
        '
        'lblChildID
        '
        Me.lblChildID.Height = 0.1666667!
        Me.lblChildID.HyperLink = Nothing
        Me.lblChildID.Left = 5.739833!
        Me.lblChildID.Name = "lblChildID"
        Me.lblChildID.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.lblChildID.Tag = ""
        Me.lblChildID.Text = "Child ID:"
        Me.lblChildID.Top = 0.6973333!
        Me.lblChildID.Width = 0.5625!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1659722!
        Me.txtChildID.Left = 6.344!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.6973333!
        Me.txtChildID.Width = 0.6354167!
        '
        'Line1
        '
        Me.Line1.Height = 0.1979167!
        Me.Line1.Left = 2.573!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.468!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 2.573!
        Me.Line1.X2 = 2.573!
        Me.Line1.Y1 = 0.468!
        Me.Line1.Y2 = 0.6659167!
        '
        'Line2
        '
        Me.Line2.Height = 0.1979169!
        Me.Line2.Left = 3.406!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.6660001!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 3.406!
        Me.Line2.X2 = 3.406!
        Me.Line2.Y1 = 0.6660001!
        Me.Line2.Y2 = 0.863917!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.479!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Provider ID:"
        Me.Label1.Top = 0.6970001!
        Me.Label1.Width = 1.228917!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderID"
        Me.TextBox1.Height = 0.1659722!
        Me.TextBox1.Left = 4.083167!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Provider ID"
        Me.TextBox1.Top = 0.6970001!
        Me.TextBox1.Width = 1.301833!
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.4!
        Me.Box530.Left = 0.0!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.4685!
        Me.Box530.Width = 7.5!
        '
        'Line506
        '
        Me.Line506.Height = 0.4999999!
        Me.Line506.Left = 7.5!
        Me.Line506.LineWeight = 0.0!
        Me.Line506.Name = "Line506"
        Me.Line506.Tag = ""
        Me.Line506.Top = 0.8850001!
        Me.Line506.Width = 0.0!
        Me.Line506.X1 = 7.5!
        Me.Line506.X2 = 7.5!
        Me.Line506.Y1 = 0.8850001!
        Me.Line506.Y2 = 1.385!
        '
        'Line653
        '
        Me.Line653.Height = 0.291667!
        Me.Line653.Left = 7.5!
        Me.Line653.LineWeight = 0.0!
        Me.Line653.Name = "Line653"
        Me.Line653.Tag = ""
        Me.Line653.Top = 1.385!
        Me.Line653.Width = 0.0!
        Me.Line653.X1 = 7.5!
        Me.Line653.X2 = 7.5!
        Me.Line653.Y1 = 1.385!
        Me.Line653.Y2 = 1.676667!
        '
        'Box478
        '
        Me.Box478.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Height = 0.2083333!
        Me.Box478.Left = 0.0!
        Me.Box478.Name = "Box478"
        Me.Box478.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box478.Tag = ""
        Me.Box478.Top = 0.8640001!
        Me.Box478.Width = 7.5!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.271!
        Me.Shape1.Left = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 1.072!
        Me.Shape1.Width = 7.5!
        '
        'Box479
        '
        Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Height = 0.3339999!
        Me.Box479.Left = 0.0!
        Me.Box479.Name = "Box479"
        Me.Box479.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box479.Tag = ""
        Me.Box479.Top = 1.343!
        Me.Box479.Width = 7.5!
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text580, Me.Box544, Me.Line548, Me.Label550, Me.Label551, Me.Line571, Me.Label614, Me.Line4, Me.Line5, Me.Line6, Me.Line3})
        Me.ScheduleMonthFooter.Height = 0.8437499!
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        Me.ScheduleMonthFooter.Visible = False
        '
        'Text580
        '
        Me.Text580.DataField = "=""For "" + [AgencyName] + "" Accounting Staff Use Only"""
        Me.Text580.Height = 0.2083333!
        Me.Text580.Left = 0.0!
        Me.Text580.Name = "Text580"
        Me.Text580.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Text580.Tag = ""
        Me.Text580.Text = "=""For "" & [AgencyName] & "" Accounting Staff Use Only"""
        Me.Text580.Top = 0.0!
        Me.Text580.Width = 7.5!
        '
        'Box544
        '
        Me.Box544.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box544.Height = 0.8!
        Me.Box544.Left = 0.0!
        Me.Box544.Name = "Box544"
        Me.Box544.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box544.Tag = ""
        Me.Box544.Top = 0.0!
        Me.Box544.Width = 7.5!
        '
        'Line548
        '
        Me.Line548.Height = 0.5916667!
        Me.Line548.Left = 2.0!
        Me.Line548.LineWeight = 0.0!
        Me.Line548.Name = "Line548"
        Me.Line548.Tag = ""
        Me.Line548.Top = 0.2083333!
        Me.Line548.Width = 0.0!
        Me.Line548.X1 = 2.0!
        Me.Line548.X2 = 2.0!
        Me.Line548.Y1 = 0.2083333!
        Me.Line548.Y2 = 0.8!
        '
        'Label550
        '
        Me.Label550.Height = 0.2083333!
        Me.Label550.HyperLink = Nothing
        Me.Label550.Left = 0.025!
        Me.Label550.Name = "Label550"
        Me.Label550.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label550.Tag = ""
        Me.Label550.Text = "1/2 days:"
        Me.Label550.Top = 0.5!
        Me.Label550.Width = 0.5623333!
        '
        'Label551
        '
        Me.Label551.Height = 0.2083333!
        Me.Label551.HyperLink = Nothing
        Me.Label551.Left = 2.025333!
        Me.Label551.Name = "Label551"
        Me.Label551.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label551.Tag = ""
        Me.Label551.Text = "3/4 days:"
        Me.Label551.Top = 0.4996667!
        Me.Label551.Width = 0.5833333!
        '
        'Line571
        '
        Me.Line571.Height = 0.0006666183!
        Me.Line571.Left = 0.5873333!
        Me.Line571.LineWeight = 0.0!
        Me.Line571.Name = "Line571"
        Me.Line571.Tag = ""
        Me.Line571.Top = 0.6450001!
        Me.Line571.Width = 1.302!
        Me.Line571.X1 = 0.5873333!
        Me.Line571.X2 = 1.889333!
        Me.Line571.Y1 = 0.6456667!
        Me.Line571.Y2 = 0.6450001!
        '
        'Label614
        '
        Me.Label614.Height = 0.2083333!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 4.025333!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label614.Tag = ""
        Me.Label614.Text = "FT days:"
        Me.Label614.Top = 0.4996667!
        Me.Label614.Width = 0.5409997!
        '
        'Line4
        '
        Me.Line4.Height = 0.592!
        Me.Line4.Left = 3.999!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.208!
        Me.Line4.Width = 0.0009999275!
        Me.Line4.X1 = 4.0!
        Me.Line4.X2 = 3.999!
        Me.Line4.Y1 = 0.208!
        Me.Line4.Y2 = 0.8!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 4.566333!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.6446667!
        Me.Line5.Width = 2.0!
        Me.Line5.X1 = 4.566333!
        Me.Line5.X2 = 6.566333!
        Me.Line5.Y1 = 0.6446667!
        Me.Line5.Y2 = 0.6446667!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.0!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.208!
        Me.Line6.Width = 7.5!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 7.5!
        Me.Line6.Y1 = 0.208!
        Me.Line6.Y2 = 0.208!
        '
        'Line3
        '
        Me.Line3.Height = 0.000666678!
        Me.Line3.Left = 2.608333!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.646!
        Me.Line3.Width = 1.302!
        Me.Line3.X1 = 2.608333!
        Me.Line3.X2 = 3.910333!
        Me.Line3.Y1 = 0.6466667!
        Me.Line3.Y2 = 0.646!
        '
        'TimeSheetID
        '
        Me.TimeSheetID.DataField = "TimeSheetID"
        Me.TimeSheetID.Height = 0.0!
        Me.TimeSheetID.Name = "TimeSheetID"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'AttendanceSheetReport_CALNEREL
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.525!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.TimeSheetID)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramDisplayHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleMonthFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.ProgramDisplayFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label623, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegTue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegThu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegFri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label624, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label625, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label627, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text631, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text632, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text634, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text635, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text636, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label646, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroomName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderInitials, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text580, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label550, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label551, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramDisplayHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramDisplayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleMonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleMonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMonthName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box445 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtChildAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line476 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label484 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line485 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label487 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label493 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box507 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label508 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label510 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label511 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line512 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line513 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line514 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line515 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line527 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line529 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box530 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line586 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtRegTue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegThu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegMon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegWed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegFri As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label464 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label465 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label466 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label467 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label468 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box478 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box479 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label496 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line611 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line502 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line503 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line504 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line505 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line506 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label613 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label616 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line617 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line618 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line622 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label623 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label624 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label625 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label626 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label627 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text631 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text632 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text634 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text635 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text636 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label646 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line647 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line649 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line650 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line651 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line652 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line653 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtClassroomName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblProviderInitials As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblChildID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box325 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line415 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line416 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line419 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line420 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line421 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line422 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtDayOfWeek As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCalendarDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box544 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line548 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label550 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label551 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line571 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text580 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label614 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TimeSheetID As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
