Partial Public Class AttendanceSheetReport_Beanstalk
    Inherits GrapeCity.ActiveReports.SectionReport

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_Beanstalk))
        Dim Oledbdatasource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtDayOfWeek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label628 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label634 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label629 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label626 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label630 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label631 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label632 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label636 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text704 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text196 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text197 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text198 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line221 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SplitMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SlipMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box88 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text206 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.R1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.V1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.R3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.V3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.R5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.V5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.R7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.R2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.V2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.R4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.V4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.R6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.V6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.V7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialstName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label184 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label185 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label187 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line191 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label443 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label511 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label518 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label618 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label619 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label623 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label624 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label625 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label703 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label193 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label195 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text208 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text209 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label211 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text212 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label213 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line214 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line218 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkAbsenceCharge = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Box188 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label531 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label536 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label540 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label542 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line642 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line643 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line644 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line646 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line647 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line648 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label650 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label651 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label652 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label654 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label658 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label659 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line661 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line662 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line663 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label201 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label202 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label204 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtDayOfWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label628, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label629, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label630, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label631, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label632, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text704, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label443, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label618, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label623, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label624, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label625, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label703, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAbsenceCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label651, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label652, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDayOfWeek, Me.Label628, Me.TextBox1, Me.Label634, Me.Label629, Me.Label626, Me.Label630, Me.Label631, Me.Label632, Me.Label636, Me.Text704, Me.Text196, Me.Text197, Me.Text198, Me.Line221})
        Me.Detail.Height = 0.34375!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtDayOfWeek
        '
        Me.txtDayOfWeek.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDayOfWeek.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDayOfWeek.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDayOfWeek.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDayOfWeek.DataField = "DayOfWeek"
        Me.txtDayOfWeek.Height = 0.1763889!
        Me.txtDayOfWeek.Left = 0.0!
        Me.txtDayOfWeek.Name = "txtDayOfWeek"
        Me.txtDayOfWeek.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtDayOfWeek.Tag = ""
        Me.txtDayOfWeek.Text = "DayOfWeek"
        Me.txtDayOfWeek.Top = 0.0!
        Me.txtDayOfWeek.Width = 0.4583333!
        '
        'Label628
        '
        Me.Label628.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label628.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label628.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label628.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label628.CanGrow = False
        Me.Label628.DataField = "CalendarDate"
        Me.Label628.Height = 0.1763889!
        Me.Label628.Left = 0.458!
        Me.Label628.Name = "Label628"
        Me.Label628.OutputFormat = resources.GetString("Label628.OutputFormat")
        Me.Label628.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label628.Tag = ""
        Me.Label628.Text = "CalendarDate"
        Me.Label628.Top = 0.0!
        Me.Label628.Width = 0.4166667!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Height = 0.344!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.8750001!
        '
        'Label634
        '
        Me.Label634.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label634.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label634.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label634.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label634.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label634.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label634.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label634.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label634.Height = 0.344!
        Me.Label634.Left = 3.625!
        Me.Label634.Name = "Label634"
        Me.Label634.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label634.Tag = ""
        Me.Label634.Text = Nothing
        Me.Label634.Top = 0.0!
        Me.Label634.Width = 1.5!
        '
        'Label629
        '
        Me.Label629.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label629.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label629.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label629.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label629.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label629.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label629.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label629.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label629.Height = 0.344!
        Me.Label629.Left = 0.875!
        Me.Label629.Name = "Label629"
        Me.Label629.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label629.Tag = ""
        Me.Label629.Text = Nothing
        Me.Label629.Top = 0.0!
        Me.Label629.Width = 0.4152778!
        '
        'Label626
        '
        Me.Label626.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label626.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label626.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label626.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label626.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label626.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label626.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label626.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label626.Height = 0.344!
        Me.Label626.Left = 1.291667!
        Me.Label626.Name = "Label626"
        Me.Label626.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label626.Tag = ""
        Me.Label626.Text = Nothing
        Me.Label626.Top = 0.0!
        Me.Label626.Width = 1.5!
        '
        'Label630
        '
        Me.Label630.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label630.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label630.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label630.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label630.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label630.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label630.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label630.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label630.Height = 0.344!
        Me.Label630.Left = 2.791667!
        Me.Label630.Name = "Label630"
        Me.Label630.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label630.Tag = ""
        Me.Label630.Text = Nothing
        Me.Label630.Top = 0.0!
        Me.Label630.Width = 0.4152778!
        '
        'Label631
        '
        Me.Label631.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label631.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label631.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label631.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label631.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label631.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label631.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label631.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label631.Height = 0.344!
        Me.Label631.Left = 3.207639!
        Me.Label631.Name = "Label631"
        Me.Label631.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label631.Tag = ""
        Me.Label631.Text = Nothing
        Me.Label631.Top = 0.0!
        Me.Label631.Width = 0.4152778!
        '
        'Label632
        '
        Me.Label632.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label632.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label632.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label632.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label632.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label632.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label632.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label632.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label632.Height = 0.344!
        Me.Label632.Left = 5.125!
        Me.Label632.Name = "Label632"
        Me.Label632.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label632.Tag = ""
        Me.Label632.Text = Nothing
        Me.Label632.Top = 0.0!
        Me.Label632.Width = 0.4159722!
        '
        'Label636
        '
        Me.Label636.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label636.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label636.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label636.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label636.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label636.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label636.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label636.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label636.Height = 0.344!
        Me.Label636.Left = 5.541667!
        Me.Label636.Name = "Label636"
        Me.Label636.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label636.Tag = ""
        Me.Label636.Text = Nothing
        Me.Label636.Top = 0.0!
        Me.Label636.Width = 1.738889!
        '
        'Text704
        '
        Me.Text704.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text704.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text704.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text704.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text704.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text704.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text704.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text704.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text704.Height = 0.344!
        Me.Text704.Left = 7.28125!
        Me.Text704.Name = "Text704"
        Me.Text704.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Text704.Tag = ""
        Me.Text704.Text = Nothing
        Me.Text704.Top = 0.0!
        Me.Text704.Width = 0.1770833!
        '
        'Text196
        '
        Me.Text196.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text196.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text196.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text196.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text196.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text196.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text196.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text196.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text196.Height = 0.344!
        Me.Text196.Left = 7.458333!
        Me.Text196.Name = "Text196"
        Me.Text196.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Text196.Tag = ""
        Me.Text196.Text = Nothing
        Me.Text196.Top = 0.0!
        Me.Text196.Width = 0.1770833!
        '
        'Text197
        '
        Me.Text197.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text197.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text197.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text197.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text197.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text197.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text197.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text197.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text197.Height = 0.344!
        Me.Text197.Left = 7.635417!
        Me.Text197.Name = "Text197"
        Me.Text197.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Text197.Tag = ""
        Me.Text197.Text = Nothing
        Me.Text197.Top = 0.0!
        Me.Text197.Width = 0.1770833!
        '
        'Text198
        '
        Me.Text198.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text198.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text198.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text198.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text198.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text198.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text198.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text198.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text198.Height = 0.344!
        Me.Text198.Left = 7.811806!
        Me.Text198.Name = "Text198"
        Me.Text198.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Text198.Tag = ""
        Me.Text198.Text = Nothing
        Me.Text198.Top = 0.0!
        Me.Text198.Width = 0.1770833!
        '
        'Line221
        '
        Me.Line221.Height = 0.344!
        Me.Line221.Left = 0.458!
        Me.Line221.LineWeight = 0.0!
        Me.Line221.Name = "Line221"
        Me.Line221.Tag = ""
        Me.Line221.Top = 0.0!
        Me.Line221.Width = 0.0003333092!
        Me.Line221.X1 = 0.4583333!
        Me.Line221.X2 = 0.458!
        Me.Line221.Y1 = 0.0!
        Me.Line221.Y2 = 0.344!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProviderName, Me.Text760, Me.Text761})
        Me.ProviderIDHeader.Height = 1.4583!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.4583333!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 0.5416667!
        Me.ProviderName.Width = 3.75!
        '
        'Text760
        '
        Me.Text760.DataField = "Address1"
        Me.Text760.Height = 0.25!
        Me.Text760.Left = 0.4583333!
        Me.Text760.Name = "Text760"
        Me.Text760.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.Text760.Tag = ""
        Me.Text760.Text = "Address1"
        Me.Text760.Top = 0.75!
        Me.Text760.Width = 3.75!
        '
        'Text761
        '
        Me.Text761.DataField = "CityStateZip"
        Me.Text761.Height = 0.2083333!
        Me.Text761.Left = 0.4583333!
        Me.Text761.Name = "Text761"
        Me.Text761.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.Text761.Tag = ""
        Me.Text761.Text = "CityStateZip"
        Me.Text761.Top = 0.9583333!
        Me.Text761.Width = 3.75!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'SplitMonthHeader
        '
        Me.SplitMonthHeader.CanGrow = False
        Me.SplitMonthHeader.DataField = "splitmonth"
        Me.SplitMonthHeader.Height = 0.0!
        Me.SplitMonthHeader.Name = "SplitMonthHeader"
        '
        'SlipMonthFooter
        '
        Me.SlipMonthFooter.Height = 0.0!
        Me.SlipMonthFooter.Name = "SlipMonthFooter"
        '
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box88, Me.txtMemo, Me.txtAgencyName1, Me.Text206, Me.txtMonth, Me.txtCityZip, Me.txtProvider, Me.txtProviderAddress, Me.txtProviderPhone, Me.txtFamilyName, Me.Label19, Me.R1, Me.V1, Me.R3, Me.V3, Me.R5, Me.V5, Me.R7, Me.R2, Me.V2, Me.R4, Me.V4, Me.R6, Me.V6, Me.V7, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.txtChildAge, Me.Label74, Me.txtSpecialstName, Me.Label79, Me.Label103, Me.txtProviderType, Me.Label106, Me.Label53, Me.Label109, Me.Label114, Me.Label183, Me.Label184, Me.Label185, Me.txtFamilyID, Me.Label187, Me.txtProviderID, Me.Label190, Me.Line191, Me.Label443, Me.Label510, Me.Label511, Me.Label518, Me.Label618, Me.Label619, Me.Label623, Me.Label624, Me.Label625, Me.Label703, Me.Label193, Me.Label194, Me.Label195, Me.Text208, Me.Text209, Me.Label210, Me.Label211, Me.Text212, Me.Label213, Me.Line214, Me.Line218, Me.txtAgencyName, Me.txtAgencyAddress, Me.txtAgencyCityStateZip, Me.txtAgencyPhone, Me.chkAbsenceCharge, Me.Box188})
        Me.ScheduleMonthHeader.Height = 2.999999!
        Me.ScheduleMonthHeader.KeepTogether = True
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'Box88
        '
        Me.Box88.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box88.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box88.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box88.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box88.Height = 0.58!
        Me.Box88.Left = 0.0!
        Me.Box88.Name = "Box88"
        Me.Box88.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box88.Tag = ""
        Me.Box88.Top = 2.1035!
        Me.Box88.Width = 7.989583!
        '
        'txtMemo
        '
        Me.txtMemo.CanGrow = False
        Me.txtMemo.DataField = "Memo"
        Me.txtMemo.Height = 0.5!
        Me.txtMemo.Left = 4.333333!
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtMemo.Tag = ""
        Me.txtMemo.Text = "Memo"
        Me.txtMemo.Top = 2.124333!
        Me.txtMemo.Width = 3.645139!
        '
        'txtAgencyName1
        '
        Me.txtAgencyName1.DataField = "AgencyName"
        Me.txtAgencyName1.Height = 0.1659722!
        Me.txtAgencyName1.Left = 0.0!
        Me.txtAgencyName1.Name = "txtAgencyName1"
        Me.txtAgencyName1.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.txtAgencyName1.Tag = ""
        Me.txtAgencyName1.Text = "AgencyName"
        Me.txtAgencyName1.Top = 0.0!
        Me.txtAgencyName1.Width = 7.979167!
        '
        'Text206
        '
        Me.Text206.DataField = "ReceivedBy"
        Me.Text206.Height = 0.1659722!
        Me.Text206.Left = 0.0!
        Me.Text206.Name = "Text206"
        Me.Text206.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Text206.Tag = ""
        Me.Text206.Text = "ReceivedBy"
        Me.Text206.Top = 0.3333333!
        Me.Text206.Width = 7.979167!
        '
        'txtMonth
        '
        Me.txtMonth.DataField = "AttendanceSheetMonth"
        Me.txtMonth.Height = 0.1659722!
        Me.txtMonth.Left = 0.0!
        Me.txtMonth.Name = "txtMonth"
        Me.txtMonth.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.txtMonth.Tag = ""
        Me.txtMonth.Text = "AttendanceSheetMonth"
        Me.txtMonth.Top = 0.1666667!
        Me.txtMonth.Width = 7.979167!
        '
        'txtCityZip
        '
        Me.txtCityZip.DataField = "CityStateZipFormatted"
        Me.txtCityZip.Height = 0.1666667!
        Me.txtCityZip.Left = 1.052083!
        Me.txtCityZip.Name = "txtCityZip"
        Me.txtCityZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCityZip.Tag = ""
        Me.txtCityZip.Text = "CityStateZip"
        Me.txtCityZip.Top = 1.44725!
        Me.txtCityZip.Width = 3.218055!
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "ProviderName"
        Me.txtProvider.Height = 0.1666667!
        Me.txtProvider.Left = 1.052083!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 1.113917!
        Me.txtProvider.Width = 2.125!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "Address1"
        Me.txtProviderAddress.Height = 0.1666667!
        Me.txtProviderAddress.Left = 1.052083!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "Address1"
        Me.txtProviderAddress.Top = 1.280583!
        Me.txtProviderAddress.Width = 3.21875!
        '
        'txtProviderPhone
        '
        Me.txtProviderPhone.DataField = "Phone"
        Me.txtProviderPhone.Height = 0.1666667!
        Me.txtProviderPhone.Left = 1.052083!
        Me.txtProviderPhone.Name = "txtProviderPhone"
        Me.txtProviderPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtProviderPhone.Tag = ""
        Me.txtProviderPhone.Text = "Phone"
        Me.txtProviderPhone.Top = 1.613917!
        Me.txtProviderPhone.Width = 3.217361!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 5.614583!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 1.113917!
        Me.txtFamilyName.Width = 2.375!
        '
        'Label19
        '
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 4.333333!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Parent's Name:"
        Me.Label19.Top = 1.113917!
        Me.Label19.Width = 1.28125!
        '
        'R1
        '
        Me.R1.DataField = "rSunHours"
        Me.R1.Height = 0.1666667!
        Me.R1.Left = 0.75!
        Me.R1.Name = "R1"
        Me.R1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.R1.Tag = ""
        Me.R1.Text = "rSunHours"
        Me.R1.Top = 2.291695!
        Me.R1.Width = 0.3541667!
        '
        'V1
        '
        Me.V1.DataField = "vSunHours"
        Me.V1.Height = 0.1666667!
        Me.V1.Left = 0.75!
        Me.V1.Name = "V1"
        Me.V1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.V1.Tag = ""
        Me.V1.Text = "vSunHours"
        Me.V1.Top = 2.458361!
        Me.V1.Width = 0.3541667!
        '
        'R3
        '
        Me.R3.DataField = "rTueHours"
        Me.R3.Height = 0.1666667!
        Me.R3.Left = 1.6875!
        Me.R3.Name = "R3"
        Me.R3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.R3.Tag = ""
        Me.R3.Text = "rTueHours"
        Me.R3.Top = 2.291695!
        Me.R3.Width = 0.3541667!
        '
        'V3
        '
        Me.V3.DataField = "vTueHours"
        Me.V3.Height = 0.1666667!
        Me.V3.Left = 1.6875!
        Me.V3.Name = "V3"
        Me.V3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.V3.Tag = ""
        Me.V3.Text = "vTueHours"
        Me.V3.Top = 2.458361!
        Me.V3.Width = 0.3541667!
        '
        'R5
        '
        Me.R5.DataField = "rThuHours"
        Me.R5.Height = 0.1666667!
        Me.R5.Left = 2.677083!
        Me.R5.Name = "R5"
        Me.R5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.R5.Tag = ""
        Me.R5.Text = "rThuHours"
        Me.R5.Top = 2.291695!
        Me.R5.Width = 0.3541667!
        '
        'V5
        '
        Me.V5.DataField = "vThuHours"
        Me.V5.Height = 0.1666667!
        Me.V5.Left = 2.677083!
        Me.V5.Name = "V5"
        Me.V5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.V5.Tag = ""
        Me.V5.Text = "vThuHours"
        Me.V5.Top = 2.458361!
        Me.V5.Width = 0.3541667!
        '
        'R7
        '
        Me.R7.DataField = "rSatHours"
        Me.R7.Height = 0.1666667!
        Me.R7.Left = 3.65625!
        Me.R7.Name = "R7"
        Me.R7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.R7.Tag = ""
        Me.R7.Text = "rSatHours"
        Me.R7.Top = 2.291695!
        Me.R7.Width = 0.3541667!
        '
        'R2
        '
        Me.R2.DataField = "rMonHours"
        Me.R2.Height = 0.1666667!
        Me.R2.Left = 1.229167!
        Me.R2.Name = "R2"
        Me.R2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.R2.Tag = ""
        Me.R2.Text = "rMonHours"
        Me.R2.Top = 2.291695!
        Me.R2.Width = 0.3541667!
        '
        'V2
        '
        Me.V2.DataField = "vMonHours"
        Me.V2.Height = 0.1666667!
        Me.V2.Left = 1.229167!
        Me.V2.Name = "V2"
        Me.V2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.V2.Tag = ""
        Me.V2.Text = "vMonHours"
        Me.V2.Top = 2.458361!
        Me.V2.Width = 0.3541667!
        '
        'R4
        '
        Me.R4.DataField = "rWedHours"
        Me.R4.Height = 0.1666667!
        Me.R4.Left = 2.177083!
        Me.R4.Name = "R4"
        Me.R4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.R4.Tag = ""
        Me.R4.Text = "rWedHours"
        Me.R4.Top = 2.291695!
        Me.R4.Width = 0.3541667!
        '
        'V4
        '
        Me.V4.DataField = "vWedHours"
        Me.V4.Height = 0.1666667!
        Me.V4.Left = 2.177083!
        Me.V4.Name = "V4"
        Me.V4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.V4.Tag = ""
        Me.V4.Text = "vWedHours"
        Me.V4.Top = 2.458361!
        Me.V4.Width = 0.3541667!
        '
        'R6
        '
        Me.R6.DataField = "rFriHours"
        Me.R6.Height = 0.1666667!
        Me.R6.Left = 3.15625!
        Me.R6.Name = "R6"
        Me.R6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.R6.Tag = ""
        Me.R6.Text = "rFriHours"
        Me.R6.Top = 2.291695!
        Me.R6.Width = 0.3541667!
        '
        'V6
        '
        Me.V6.DataField = "vFriHours"
        Me.V6.Height = 0.1666667!
        Me.V6.Left = 3.15625!
        Me.V6.Name = "V6"
        Me.V6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.V6.Tag = ""
        Me.V6.Text = "vFriHours"
        Me.V6.Top = 2.458361!
        Me.V6.Width = 0.3541667!
        '
        'V7
        '
        Me.V7.DataField = "vSatHours"
        Me.V7.Height = 0.1666667!
        Me.V7.Left = 3.65625!
        Me.V7.Name = "V7"
        Me.V7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.V7.Tag = ""
        Me.V7.Text = "vSatHours"
        Me.V7.Top = 2.458361!
        Me.V7.Width = 0.3541667!
        '
        'Label41
        '
        Me.Label41.Height = 0.1666667!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.02083333!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Reg"
        Me.Label41.Top = 2.291!
        Me.Label41.Width = 0.2916667!
        '
        'Label42
        '
        Me.Label42.Height = 0.1666667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.02083333!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label42.Tag = ""
        Me.Label42.Text = "Vac"
        Me.Label42.Top = 2.457667!
        Me.Label42.Width = 0.2916667!
        '
        'Label43
        '
        Me.Label43.Height = 0.1666667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 1.229167!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label43.Tag = ""
        Me.Label43.Text = "MON"
        Me.Label43.Top = 2.125028!
        Me.Label43.Width = 0.3541667!
        '
        'Label44
        '
        Me.Label44.Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 1.6875!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label44.Tag = ""
        Me.Label44.Text = "TUES"
        Me.Label44.Top = 2.125028!
        Me.Label44.Width = 0.3541667!
        '
        'Label45
        '
        Me.Label45.Height = 0.1666667!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 2.177083!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label45.Tag = ""
        Me.Label45.Text = "WED"
        Me.Label45.Top = 2.125028!
        Me.Label45.Width = 0.3541667!
        '
        'Label46
        '
        Me.Label46.Height = 0.1666667!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 2.677083!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label46.Tag = ""
        Me.Label46.Text = "THU"
        Me.Label46.Top = 2.125028!
        Me.Label46.Width = 0.3541667!
        '
        'Label47
        '
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 3.15625!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label47.Tag = ""
        Me.Label47.Text = "FRI"
        Me.Label47.Top = 2.125028!
        Me.Label47.Width = 0.3541667!
        '
        'Label48
        '
        Me.Label48.Height = 0.1666667!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 3.65625!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label48.Tag = ""
        Me.Label48.Text = "SAT"
        Me.Label48.Top = 2.125028!
        Me.Label48.Width = 0.3541667!
        '
        'Label49
        '
        Me.Label49.Height = 0.1666667!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.75!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label49.Tag = ""
        Me.Label49.Text = "SUN"
        Me.Label49.Top = 2.125028!
        Me.Label49.Width = 0.3541667!
        '
        'txtChildAge
        '
        Me.txtChildAge.DataField = "ChildAge"
        Me.txtChildAge.Height = 0.1666667!
        Me.txtChildAge.Left = 5.614583!
        Me.txtChildAge.Name = "txtChildAge"
        Me.txtChildAge.OutputFormat = resources.GetString("txtChildAge.OutputFormat")
        Me.txtChildAge.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildAge.Tag = ""
        Me.txtChildAge.Text = "ChildAge"
        Me.txtChildAge.Top = 1.446556!
        Me.txtChildAge.Width = 2.377083!
        '
        'Label74
        '
        Me.Label74.Height = 0.1666667!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.0!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label74.Tag = ""
        Me.Label74.Text = "Schedule"
        Me.Label74.Top = 1.957667!
        Me.Label74.Width = 4.28125!
        '
        'txtSpecialstName
        '
        Me.txtSpecialstName.DataField = "SpecialistName"
        Me.txtSpecialstName.Height = 0.1666667!
        Me.txtSpecialstName.Left = 5.614583!
        Me.txtSpecialstName.Name = "txtSpecialstName"
        Me.txtSpecialstName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtSpecialstName.Tag = ""
        Me.txtSpecialstName.Text = "SpecialistName"
        Me.txtSpecialstName.Top = 1.780583!
        Me.txtSpecialstName.Width = 2.385417!
        '
        'Label79
        '
        Me.Label79.Height = 0.1666667!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 4.333333!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label79.Tag = ""
        Me.Label79.Text = "Program Specialist:"
        Me.Label79.Top = 1.780583!
        Me.Label79.Width = 1.28125!
        '
        'Label103
        '
        Me.Label103.Height = 0.1666667!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 0.02083333!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label103.Tag = ""
        Me.Label103.Text = "Phone:"
        Me.Label103.Top = 1.613917!
        Me.Label103.Width = 0.9791667!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.1666667!
        Me.txtProviderType.Left = 1.052083!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 1.780583!
        Me.txtProviderType.Width = 3.217361!
        '
        'Label106
        '
        Me.Label106.Height = 0.1666667!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 0.02083333!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label106.Tag = ""
        Me.Label106.Text = "Type:"
        Me.Label106.Top = 1.780583!
        Me.Label106.Width = 0.9791667!
        '
        'Label53
        '
        Me.Label53.Height = 0.1659722!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 4.333333!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Charge for Absences"
        Me.Label53.Top = 1.613917!
        Me.Label53.Width = 1.28125!
        '
        'Label109
        '
        Me.Label109.Height = 0.1666667!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 4.280556!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label109.Tag = ""
        Me.Label109.Text = "Memo:"
        Me.Label109.Top = 1.958361!
        Me.Label109.Width = 3.71875!
        '
        'Label114
        '
        Me.Label114.Height = 0.1659722!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 4.333333!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label114.Tag = ""
        Me.Label114.Text = "Child's Age:"
        Me.Label114.Top = 1.44725!
        Me.Label114.Width = 1.28125!
        '
        'Label183
        '
        Me.Label183.Height = 0.1659722!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 0.03125!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Provider's Name:"
        Me.Label183.Top = 1.113917!
        Me.Label183.Width = 1.020833!
        '
        'Label184
        '
        Me.Label184.Height = 0.1659722!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 0.03125!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label184.Tag = ""
        Me.Label184.Text = "Address:"
        Me.Label184.Top = 1.280583!
        Me.Label184.Width = 1.020833!
        '
        'Label185
        '
        Me.Label185.Height = 0.1659722!
        Me.Label185.HyperLink = Nothing
        Me.Label185.Left = 0.03125!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label185.Tag = ""
        Me.Label185.Text = "City, Zip:"
        Me.Label185.Top = 1.44725!
        Me.Label185.Width = 1.020833!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 5.614583!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 1.280583!
        Me.txtFamilyID.Width = 2.375!
        '
        'Label187
        '
        Me.Label187.Height = 0.1666667!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 4.333333!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label187.Tag = ""
        Me.Label187.Text = "Family ID:"
        Me.Label187.Top = 1.280583!
        Me.Label187.Width = 1.28125!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 3.729167!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 1.113917!
        Me.txtProviderID.Width = 0.5416667!
        '
        'Label190
        '
        Me.Label190.Height = 0.1666667!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 3.1875!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label190.Tag = ""
        Me.Label190.Text = "Prov ID:"
        Me.Label190.Top = 1.113917!
        Me.Label190.Width = 0.5416667!
        '
        'Line191
        '
        Me.Line191.Height = 0.5800002!
        Me.Line191.Left = 4.291667!
        Me.Line191.LineWeight = 0.0!
        Me.Line191.Name = "Line191"
        Me.Line191.Tag = ""
        Me.Line191.Top = 2.1035!
        Me.Line191.Width = 0.0003328323!
        Me.Line191.X1 = 4.291667!
        Me.Line191.X2 = 4.292!
        Me.Line191.Y1 = 2.1035!
        Me.Line191.Y2 = 2.6835!
        '
        'Label443
        '
        Me.Label443.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label443.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label443.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label443.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label443.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label443.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label443.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label443.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label443.Height = 0.3165002!
        Me.Label443.HyperLink = Nothing
        Me.Label443.Left = 1.291667!
        Me.Label443.Name = "Label443"
        Me.Label443.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label443.Tag = ""
        Me.Label443.Text = "        Parent's Signature         In"
        Me.Label443.Top = 2.6835!
        Me.Label443.Width = 1.5!
        '
        'Label510
        '
        Me.Label510.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label510.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label510.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label510.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label510.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label510.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label510.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label510.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label510.Height = 0.3165002!
        Me.Label510.HyperLink = Nothing
        Me.Label510.Left = 0.0!
        Me.Label510.Name = "Label510"
        Me.Label510.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label510.Tag = ""
        Me.Label510.Text = "Day"
        Me.Label510.Top = 2.6835!
        Me.Label510.Width = 0.4583333!
        '
        'Label511
        '
        Me.Label511.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label511.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label511.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label511.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label511.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label511.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label511.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label511.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label511.Height = 0.3165002!
        Me.Label511.HyperLink = Nothing
        Me.Label511.Left = 0.4583333!
        Me.Label511.Name = "Label511"
        Me.Label511.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label511.Tag = ""
        Me.Label511.Text = "Date"
        Me.Label511.Top = 2.6835!
        Me.Label511.Width = 0.4166667!
        '
        'Label518
        '
        Me.Label518.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label518.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label518.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label518.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label518.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label518.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label518.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label518.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label518.Height = 0.3165002!
        Me.Label518.HyperLink = Nothing
        Me.Label518.Left = 0.875!
        Me.Label518.Name = "Label518"
        Me.Label518.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label518.Tag = ""
        Me.Label518.Text = " Time  In"
        Me.Label518.Top = 2.6835!
        Me.Label518.Width = 0.4159722!
        '
        'Label618
        '
        Me.Label618.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label618.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label618.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label618.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label618.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label618.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label618.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label618.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label618.Height = 0.3165002!
        Me.Label618.HyperLink = Nothing
        Me.Label618.Left = 2.791667!
        Me.Label618.Name = "Label618"
        Me.Label618.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label618.Tag = ""
        Me.Label618.Text = "         Out"
        Me.Label618.Top = 2.6835!
        Me.Label618.Width = 0.4163332!
        '
        'Label619
        '
        Me.Label619.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label619.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label619.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label619.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label619.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label619.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label619.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label619.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label619.Height = 0.3165002!
        Me.Label619.HyperLink = Nothing
        Me.Label619.Left = 3.208!
        Me.Label619.Name = "Label619"
        Me.Label619.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label619.Tag = ""
        Me.Label619.Text = "             In"
        Me.Label619.Top = 2.6835!
        Me.Label619.Width = 0.4163051!
        '
        'Label623
        '
        Me.Label623.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label623.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label623.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label623.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label623.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label623.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label623.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label623.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label623.Height = 0.3165002!
        Me.Label623.HyperLink = Nothing
        Me.Label623.Left = 3.625!
        Me.Label623.Name = "Label623"
        Me.Label623.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label623.Tag = ""
        Me.Label623.Text = "          Parent's Signature       Out"
        Me.Label623.Top = 2.6835!
        Me.Label623.Width = 1.5!
        '
        'Label624
        '
        Me.Label624.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label624.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label624.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label624.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label624.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label624.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label624.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label624.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label624.Height = 0.3165002!
        Me.Label624.HyperLink = Nothing
        Me.Label624.Left = 5.125!
        Me.Label624.Name = "Label624"
        Me.Label624.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label624.Tag = ""
        Me.Label624.Text = " Time Out"
        Me.Label624.Top = 2.6835!
        Me.Label624.Width = 0.4166667!
        '
        'Label625
        '
        Me.Label625.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label625.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label625.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label625.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label625.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label625.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label625.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label625.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label625.Height = 0.3165002!
        Me.Label625.HyperLink = Nothing
        Me.Label625.Left = 5.541667!
        Me.Label625.Name = "Label625"
        Me.Label625.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label625.Tag = ""
        Me.Label625.Text = "     Absence Verification      Comments"
        Me.Label625.Top = 2.6835!
        Me.Label625.Width = 1.739583!
        '
        'Label703
        '
        Me.Label703.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label703.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label703.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label703.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label703.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label703.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label703.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label703.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label703.Height = 0.3165002!
        Me.Label703.HyperLink = Nothing
        Me.Label703.Left = 7.28125!
        Me.Label703.Name = "Label703"
        Me.Label703.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label703.Tag = ""
        Me.Label703.Text = "H"
        Me.Label703.Top = 2.6835!
        Me.Label703.Width = 0.1770833!
        '
        'Label193
        '
        Me.Label193.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label193.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label193.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label193.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label193.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label193.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label193.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label193.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label193.Height = 0.3165002!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 7.458333!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label193.Tag = ""
        Me.Label193.Text = "T"
        Me.Label193.Top = 2.6835!
        Me.Label193.Width = 0.1770833!
        '
        'Label194
        '
        Me.Label194.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label194.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label194.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label194.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label194.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label194.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label194.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label194.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label194.Height = 0.3165002!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 7.635417!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label194.Tag = ""
        Me.Label194.Text = "F"
        Me.Label194.Top = 2.6835!
        Me.Label194.Width = 0.1770833!
        '
        'Label195
        '
        Me.Label195.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label195.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label195.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label195.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label195.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label195.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label195.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label195.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label195.Height = 0.3165002!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 7.8125!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label195.Tag = ""
        Me.Label195.Text = "O"
        Me.Label195.Top = 2.6835!
        Me.Label195.Width = 0.1770833!
        '
        'Text208
        '
        Me.Text208.DataField = "ChildID"
        Me.Text208.Height = 0.2083333!
        Me.Text208.Left = 6.53125!
        Me.Text208.Name = "Text208"
        Me.Text208.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; tex" &
    "t-align: left"
        Me.Text208.Tag = ""
        Me.Text208.Text = "ChildID"
        Me.Text208.Top = 0.666!
        Me.Text208.Width = 0.5520833!
        '
        'Text209
        '
        Me.Text209.DataField = "ChildName"
        Me.Text209.Height = 0.2083333!
        Me.Text209.Left = 4.125!
        Me.Text209.Name = "Text209"
        Me.Text209.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; tex" &
    "t-align: left"
        Me.Text209.Tag = ""
        Me.Text209.Text = "ChildName"
        Me.Text209.Top = 0.666!
        Me.Text209.Width = 2.375!
        '
        'Label210
        '
        Me.Label210.Height = 0.15625!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 4.125!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Child's Name"
        Me.Label210.Top = 0.874333!
        Me.Label210.Width = 2.375!
        '
        'Label211
        '
        Me.Label211.Height = 0.15625!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 6.53125!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label211.Tag = ""
        Me.Label211.Text = "Child ID #"
        Me.Label211.Top = 0.874333!
        Me.Label211.Width = 0.5520833!
        '
        'Text212
        '
        Me.Text212.DataField = "BirthDate"
        Me.Text212.Height = 0.2083333!
        Me.Text212.Left = 7.125!
        Me.Text212.Name = "Text212"
        Me.Text212.OutputFormat = resources.GetString("Text212.OutputFormat")
        Me.Text212.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; tex" &
    "t-align: left"
        Me.Text212.Tag = ""
        Me.Text212.Text = "BirthDate"
        Me.Text212.Top = 0.666!
        Me.Text212.Width = 0.8333333!
        '
        'Label213
        '
        Me.Label213.Height = 0.15625!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 7.125!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.Label213.Tag = ""
        Me.Label213.Text = "Date of Birth"
        Me.Label213.Top = 0.874333!
        Me.Label213.Width = 0.8333333!
        '
        'Line214
        '
        Me.Line214.Height = 0.0!
        Me.Line214.Left = 4.083333!
        Me.Line214.LineWeight = 0.0!
        Me.Line214.Name = "Line214"
        Me.Line214.Tag = ""
        Me.Line214.Top = 0.874333!
        Me.Line214.Width = 3.895834!
        Me.Line214.X1 = 4.083333!
        Me.Line214.X2 = 7.979167!
        Me.Line214.Y1 = 0.874333!
        Me.Line214.Y2 = 0.874333!
        '
        'Line218
        '
        Me.Line218.Height = 0.833333!
        Me.Line218.Left = 4.291667!
        Me.Line218.LineWeight = 0.0!
        Me.Line218.Name = "Line218"
        Me.Line218.Tag = ""
        Me.Line218.Top = 1.113917!
        Me.Line218.Width = 0.0!
        Me.Line218.X1 = 4.291667!
        Me.Line218.X2 = 4.291667!
        Me.Line218.Y1 = 1.113917!
        Me.Line218.Y2 = 1.94725!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1659722!
        Me.txtAgencyName.Left = 0.0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.0!
        Me.txtAgencyName.Width = 2.479167!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress1"
        Me.txtAgencyAddress.Height = 0.1659722!
        Me.txtAgencyAddress.Left = 0.0!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyAddress1"
        Me.txtAgencyAddress.Top = 0.1666667!
        Me.txtAgencyAddress.Width = 2.479167!
        '
        'txtAgencyCityStateZip
        '
        Me.txtAgencyCityStateZip.DataField = "AgencyCityStateZipFormatted"
        Me.txtAgencyCityStateZip.Height = 0.1659722!
        Me.txtAgencyCityStateZip.Left = 0.0!
        Me.txtAgencyCityStateZip.Name = "txtAgencyCityStateZip"
        Me.txtAgencyCityStateZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyCityStateZip.Tag = ""
        Me.txtAgencyCityStateZip.Text = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Top = 0.3333333!
        Me.txtAgencyCityStateZip.Width = 2.479167!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1659722!
        Me.txtAgencyPhone.Left = 0.0!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 0.5!
        Me.txtAgencyPhone.Width = 2.479167!
        '
        'chkAbsenceCharge
        '
        Me.chkAbsenceCharge.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAbsenceCharge.DataField = "AbsenceCharge"
        Me.chkAbsenceCharge.Height = 0.1660001!
        Me.chkAbsenceCharge.Left = 5.615!
        Me.chkAbsenceCharge.Name = "chkAbsenceCharge"
        Me.chkAbsenceCharge.Style = ""
        Me.chkAbsenceCharge.Text = ""
        Me.chkAbsenceCharge.Top = 1.6135!
        Me.chkAbsenceCharge.Width = 0.1665001!
        '
        'Box188
        '
        Me.Box188.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box188.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box188.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box188.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box188.Height = 0.84375!
        Me.Box188.Left = 0.0!
        Me.Box188.Name = "Box188"
        Me.Box188.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box188.Tag = ""
        Me.Box188.Top = 1.1035!
        Me.Box188.Width = 7.979167!
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.CanGrow = False
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label531, Me.Label536, Me.Line537, Me.Line538, Me.Label539, Me.Label540, Me.Label541, Me.Label542, Me.Line642, Me.Line643, Me.Line644, Me.Line646, Me.Line647, Me.Line648, Me.Label650, Me.Label651, Me.Label652, Me.Label654, Me.Label658, Me.Label659, Me.Line661, Me.Line662, Me.Line663, Me.Label201, Me.Label202, Me.Label204, Me.Label1})
        Me.ScheduleMonthFooter.Height = 1.9685!
        Me.ScheduleMonthFooter.KeepTogether = True
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        '
        'Label531
        '
        Me.Label531.Height = 0.1666667!
        Me.Label531.HyperLink = Nothing
        Me.Label531.Left = 0.0!
        Me.Label531.Name = "Label531"
        Me.Label531.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label531.Tag = ""
        Me.Label531.Text = "PARENTS AND PROVIDERS: READ AND SIGN MONTHLY DECLARATION"
        Me.Label531.Top = 0.0!
        Me.Label531.Width = 7.958333!
        '
        'Label536
        '
        Me.Label536.Height = 0.32!
        Me.Label536.HyperLink = Nothing
        Me.Label536.Left = 0.0!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label536.Tag = ""
        Me.Label536.Text = resources.GetString("Label536.Text")
        Me.Label536.Top = 0.2083333!
        Me.Label536.Width = 7.958!
        '
        'Line537
        '
        Me.Line537.Height = 0.0!
        Me.Line537.Left = 0.0!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 0.7255835!
        Me.Line537.Width = 3.625!
        Me.Line537.X1 = 0.0!
        Me.Line537.X2 = 3.625!
        Me.Line537.Y1 = 0.7255835!
        Me.Line537.Y2 = 0.7255835!
        '
        'Line538
        '
        Me.Line538.Height = 0.0!
        Me.Line538.Left = 3.875!
        Me.Line538.LineWeight = 0.0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 0.7255835!
        Me.Line538.Width = 4.041667!
        Me.Line538.X1 = 3.875!
        Me.Line538.X2 = 7.916667!
        Me.Line538.Y1 = 0.7255835!
        Me.Line538.Y2 = 0.7255835!
        '
        'Label539
        '
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0.0!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Parent Signature"
        Me.Label539.Top = 0.7360001!
        Me.Label539.Width = 1.25!
        '
        'Label540
        '
        Me.Label540.Height = 0.1666667!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 2.375!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label540.Tag = ""
        Me.Label540.Text = "Date"
        Me.Label540.Top = 0.7360001!
        Me.Label540.Width = 1.25!
        '
        'Label541
        '
        Me.Label541.Height = 0.1666667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 3.875!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Provider Signature"
        Me.Label541.Top = 0.7360001!
        Me.Label541.Width = 1.25!
        '
        'Label542
        '
        Me.Label542.Height = 0.1666667!
        Me.Label542.HyperLink = Nothing
        Me.Label542.Left = 6.677083!
        Me.Label542.Name = "Label542"
        Me.Label542.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label542.Tag = ""
        Me.Label542.Text = "Date"
        Me.Label542.Top = 0.7360001!
        Me.Label542.Width = 1.25!
        '
        'Line642
        '
        Me.Line642.Height = 0.0!
        Me.Line642.Left = 4.239584!
        Me.Line642.LineWeight = 0.0!
        Me.Line642.Name = "Line642"
        Me.Line642.Tag = ""
        Me.Line642.Top = 1.49!
        Me.Line642.Width = 0.958333!
        Me.Line642.X1 = 4.239584!
        Me.Line642.X2 = 5.197917!
        Me.Line642.Y1 = 1.49!
        Me.Line642.Y2 = 1.49!
        '
        'Line643
        '
        Me.Line643.Height = 0.0!
        Me.Line643.Left = 4.239584!
        Me.Line643.LineWeight = 0.0!
        Me.Line643.Name = "Line643"
        Me.Line643.Tag = ""
        Me.Line643.Top = 1.698334!
        Me.Line643.Width = 0.958333!
        Me.Line643.X1 = 4.239584!
        Me.Line643.X2 = 5.197917!
        Me.Line643.Y1 = 1.698334!
        Me.Line643.Y2 = 1.698334!
        '
        'Line644
        '
        Me.Line644.Height = 0.0!
        Me.Line644.Left = 4.239584!
        Me.Line644.LineWeight = 0.0!
        Me.Line644.Name = "Line644"
        Me.Line644.Tag = ""
        Me.Line644.Top = 1.89625!
        Me.Line644.Width = 0.958333!
        Me.Line644.X1 = 4.239584!
        Me.Line644.X2 = 5.197917!
        Me.Line644.Y1 = 1.89625!
        Me.Line644.Y2 = 1.89625!
        '
        'Line646
        '
        Me.Line646.Height = 0.0!
        Me.Line646.Left = 5.416667!
        Me.Line646.LineWeight = 0.0!
        Me.Line646.Name = "Line646"
        Me.Line646.Tag = ""
        Me.Line646.Top = 1.49!
        Me.Line646.Width = 0.958333!
        Me.Line646.X1 = 5.416667!
        Me.Line646.X2 = 6.375!
        Me.Line646.Y1 = 1.49!
        Me.Line646.Y2 = 1.49!
        '
        'Line647
        '
        Me.Line647.Height = 0.0!
        Me.Line647.Left = 5.416667!
        Me.Line647.LineWeight = 0.0!
        Me.Line647.Name = "Line647"
        Me.Line647.Tag = ""
        Me.Line647.Top = 1.698334!
        Me.Line647.Width = 0.958333!
        Me.Line647.X1 = 5.416667!
        Me.Line647.X2 = 6.375!
        Me.Line647.Y1 = 1.698334!
        Me.Line647.Y2 = 1.698334!
        '
        'Line648
        '
        Me.Line648.Height = 0.0!
        Me.Line648.Left = 5.416667!
        Me.Line648.LineWeight = 0.0!
        Me.Line648.Name = "Line648"
        Me.Line648.Tag = ""
        Me.Line648.Top = 1.89625!
        Me.Line648.Width = 0.958333!
        Me.Line648.X1 = 5.416667!
        Me.Line648.X2 = 6.375!
        Me.Line648.Y1 = 1.89625!
        Me.Line648.Y2 = 1.89625!
        '
        'Label650
        '
        Me.Label650.Height = 0.1666667!
        Me.Label650.HyperLink = Nothing
        Me.Label650.Left = 5.25!
        Me.Label650.Name = "Label650"
        Me.Label650.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label650.Tag = ""
        Me.Label650.Text = "@"
        Me.Label650.Top = 1.365!
        Me.Label650.Width = 0.1666667!
        '
        'Label651
        '
        Me.Label651.Height = 0.1666667!
        Me.Label651.HyperLink = Nothing
        Me.Label651.Left = 5.25!
        Me.Label651.Name = "Label651"
        Me.Label651.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label651.Tag = ""
        Me.Label651.Text = "@"
        Me.Label651.Top = 1.573334!
        Me.Label651.Width = 0.1666667!
        '
        'Label652
        '
        Me.Label652.Height = 0.1666667!
        Me.Label652.HyperLink = Nothing
        Me.Label652.Left = 5.25!
        Me.Label652.Name = "Label652"
        Me.Label652.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label652.Tag = ""
        Me.Label652.Text = "@"
        Me.Label652.Top = 1.781667!
        Me.Label652.Width = 0.1666667!
        '
        'Label654
        '
        Me.Label654.Height = 0.15625!
        Me.Label654.HyperLink = Nothing
        Me.Label654.Left = 6.442361!
        Me.Label654.Name = "Label654"
        Me.Label654.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label654.Tag = ""
        Me.Label654.Text = "= "
        Me.Label654.Top = 1.365!
        Me.Label654.Width = 0.1458333!
        '
        'Label658
        '
        Me.Label658.Height = 0.15625!
        Me.Label658.HyperLink = Nothing
        Me.Label658.Left = 6.442361!
        Me.Label658.Name = "Label658"
        Me.Label658.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label658.Tag = ""
        Me.Label658.Text = "= "
        Me.Label658.Top = 1.573334!
        Me.Label658.Width = 0.1458333!
        '
        'Label659
        '
        Me.Label659.Height = 0.15625!
        Me.Label659.HyperLink = Nothing
        Me.Label659.Left = 6.442361!
        Me.Label659.Name = "Label659"
        Me.Label659.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label659.Tag = ""
        Me.Label659.Text = "= "
        Me.Label659.Top = 1.781667!
        Me.Label659.Width = 0.1458333!
        '
        'Line661
        '
        Me.Line661.Height = 0.0!
        Me.Line661.Left = 6.65625!
        Me.Line661.LineWeight = 0.0!
        Me.Line661.Name = "Line661"
        Me.Line661.Tag = ""
        Me.Line661.Top = 1.49!
        Me.Line661.Width = 0.958334!
        Me.Line661.X1 = 6.65625!
        Me.Line661.X2 = 7.614584!
        Me.Line661.Y1 = 1.49!
        Me.Line661.Y2 = 1.49!
        '
        'Line662
        '
        Me.Line662.Height = 0.0!
        Me.Line662.Left = 6.65625!
        Me.Line662.LineWeight = 0.0!
        Me.Line662.Name = "Line662"
        Me.Line662.Tag = ""
        Me.Line662.Top = 1.698334!
        Me.Line662.Width = 0.958334!
        Me.Line662.X1 = 6.65625!
        Me.Line662.X2 = 7.614584!
        Me.Line662.Y1 = 1.698334!
        Me.Line662.Y2 = 1.698334!
        '
        'Line663
        '
        Me.Line663.Height = 0.0!
        Me.Line663.Left = 6.65625!
        Me.Line663.LineWeight = 0.0!
        Me.Line663.Name = "Line663"
        Me.Line663.Tag = ""
        Me.Line663.Top = 1.89625!
        Me.Line663.Width = 0.958334!
        Me.Line663.X1 = 6.65625!
        Me.Line663.X2 = 7.614584!
        Me.Line663.Y1 = 1.89625!
        Me.Line663.Y2 = 1.89625!
        '
        'Label201
        '
        Me.Label201.Height = 0.1666667!
        Me.Label201.HyperLink = Nothing
        Me.Label201.Left = 0.0!
        Me.Label201.Name = "Label201"
        Me.Label201.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label201.Tag = ""
        Me.Label201.Text = "BIC DAYS MUST HAVE CERTIFIED ADULTS LEGAL SIGNATURE."
        Me.Label201.Top = 1.073!
        Me.Label201.Width = 4.0!
        '
        'Label202
        '
        Me.Label202.Height = 0.1666667!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 0.0!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label202.Tag = ""
        Me.Label202.Text = "SICK DAYS MUST HAVE WHO WAS ILL AND CERTIFIED  ADULTS "
        Me.Label202.Top = 1.239667!
        Me.Label202.Width = 4.01!
        '
        'Label204
        '
        Me.Label204.Height = 0.1666667!
        Me.Label204.HyperLink = Nothing
        Me.Label204.Left = 4.24!
        Me.Label204.Name = "Label204"
        Me.Label204.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label204.Tag = ""
        Me.Label204.Text = "DAYS @ RATE = TOTAL"
        Me.Label204.Top = 1.073!
        Me.Label204.Width = 1.541667!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "LEGAL SIGNATURE."
        Me.Label1.Top = 1.407!
        Me.Label1.Width = 4.0!
        '
        'SortByLastNameHeader
        '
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
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'ChildNameHeader
        '
        Me.ChildNameHeader.DataField = "TimeSheetID"
        Me.ChildNameHeader.Height = 0.0!
        Me.ChildNameHeader.Name = "ChildNameHeader"
        '
        'ChildNameFooter
        '
        Me.ChildNameFooter.Height = 0.0!
        Me.ChildNameFooter.Name = "ChildNameFooter"
        '
        'ProgramNameHeader
        '
        Me.ProgramNameHeader.Height = 0.0!
        Me.ProgramNameHeader.Name = "ProgramNameHeader"
        '
        'ProgramNameFooter
        '
        Me.ProgramNameFooter.Height = 0.0!
        Me.ProgramNameFooter.Name = "ProgramNameFooter"
        '
        'ScheduleYearHeader
        '
        Me.ScheduleYearHeader.Height = 0.0!
        Me.ScheduleYearHeader.Name = "ScheduleYearHeader"
        '
        'ScheduleYearFooter
        '
        Me.ScheduleYearFooter.Height = 0.0!
        Me.ScheduleYearFooter.Name = "ScheduleYearFooter"
        Me.ScheduleYearFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'AttendanceSheetReport_Beanstalk
        '
        Me.MasterReport = False
        Oledbdatasource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CARER" &
    "eports2000.mdb"
        Oledbdatasource1.SQL = "Select * from [qrptTimeSheet_Beanstalk]"
        Me.DataSource = Oledbdatasource1
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.2!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.2!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildNameHeader)
        Me.Sections.Add(Me.ProgramNameHeader)
        Me.Sections.Add(Me.SplitMonthHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleMonthFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.SlipMonthFooter)
        Me.Sections.Add(Me.ProgramNameFooter)
        Me.Sections.Add(Me.ChildNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label628, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label629, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label630, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label631, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label632, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text704, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label443, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label618, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label623, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label624, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label625, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label703, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAbsenceCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label531, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label651, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label652, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
