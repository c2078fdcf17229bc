<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class WaivedFeeReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WaivedFeeReport))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtScheduleDetailProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStopTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtWeeklyHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPaymentType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label335 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label341 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label342 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label344 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label345 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtClassName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimaryTeacher = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildProgramCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamiyFeeEffectiveDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtIncomeTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilySize = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyFeeEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamiyFeeEffectiveDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box84 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblClassroom = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line41 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblShowSchedules = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleDetailProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeeklyHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryTeacher, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildProgramCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblClassroom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShowSchedules, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.lblEffectiveDate, Me.Line6})
        Me.PageHeader1.Height = 0.4236111!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label0
        '
        Me.Label0.Height = 0.3541667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Navy; font-size: 20pt; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Waived Fee Report"
        Me.Label0.Top = 0!
        Me.Label0.Width = 3.447917!
        '
        'lblEffectiveDate
        '
        Me.lblEffectiveDate.DataField = "EffectiveDate"
        Me.lblEffectiveDate.Height = 0.2916667!
        Me.lblEffectiveDate.HyperLink = Nothing
        Me.lblEffectiveDate.Left = 3.5!
        Me.lblEffectiveDate.Name = "lblEffectiveDate"
        Me.lblEffectiveDate.Style = "color: Navy; font-size: 16pt; font-weight: bold; text-align: left"
        Me.lblEffectiveDate.Tag = ""
        Me.lblEffectiveDate.Text = "(as of)"
        Me.lblEffectiveDate.Top = 0.04166668!
        Me.lblEffectiveDate.Width = 4.25!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.4!
        Me.Line6.Width = 7.791701!
        Me.Line6.X1 = 0!
        Me.Line6.X2 = 7.791701!
        Me.Line6.Y1 = 0.4!
        Me.Line6.Y2 = 0.4!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtScheduleDetailProgramCode, Me.Label15, Me.txtStartTime, Me.Label17, Me.txtStopTime, Me.Label18, Me.txtWeeklyHours, Me.Label20, Me.txtPaymentType, Me.Label27, Me.Label335, Me.Label341, Me.Label342, Me.Label343, Me.Label344, Me.Label345, Me.Label346, Me.Label29, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9, Me.CheckBox10, Me.TextBox1, Me.Line3})
        Me.Detail.Height = 0.375!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtScheduleDetailProgramCode
        '
        Me.txtScheduleDetailProgramCode.CanGrow = False
        Me.txtScheduleDetailProgramCode.DataField = "ProgramCode"
        Me.txtScheduleDetailProgramCode.Height = 0.1666667!
        Me.txtScheduleDetailProgramCode.Left = 5.989583!
        Me.txtScheduleDetailProgramCode.Name = "txtScheduleDetailProgramCode"
        Me.txtScheduleDetailProgramCode.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtScheduleDetailProgramCode.Tag = ""
        Me.txtScheduleDetailProgramCode.Text = "ProgramCode"
        Me.txtScheduleDetailProgramCode.Top = 0.1666666!
        Me.txtScheduleDetailProgramCode.Visible = False
        Me.txtScheduleDetailProgramCode.Width = 0.9166667!
        '
        'Label15
        '
        Me.Label15.Height = 0.15625!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 5.989583!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Program Code"
        Me.Label15.Top = 0!
        Me.Label15.Width = 0.9166667!
        '
        'txtStartTime
        '
        Me.txtStartTime.CanGrow = False
        Me.txtStartTime.DataField = "StartTime"
        Me.txtStartTime.Height = 0.1666667!
        Me.txtStartTime.Left = 3.65625!
        Me.txtStartTime.Name = "txtStartTime"
        Me.txtStartTime.OutputFormat = "h:mm tt"
        Me.txtStartTime.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtStartTime.Tag = ""
        Me.txtStartTime.Text = "StartTime"
        Me.txtStartTime.Top = 0.1666666!
        Me.txtStartTime.Width = 0.6666667!
        '
        'Label17
        '
        Me.Label17.Height = 0.15625!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 3.65625!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Start Time"
        Me.Label17.Top = 0!
        Me.Label17.Width = 0.6666667!
        '
        'txtStopTime
        '
        Me.txtStopTime.CanGrow = False
        Me.txtStopTime.DataField = "StopTime"
        Me.txtStopTime.Height = 0.1666667!
        Me.txtStopTime.Left = 4.364583!
        Me.txtStopTime.Name = "txtStopTime"
        Me.txtStopTime.OutputFormat = "h:mm tt"
        Me.txtStopTime.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtStopTime.Tag = ""
        Me.txtStopTime.Text = "StopTime"
        Me.txtStopTime.Top = 0.1666666!
        Me.txtStopTime.Width = 0.6666667!
        '
        'Label18
        '
        Me.Label18.Height = 0.15625!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 4.364583!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Stop Time"
        Me.Label18.Top = 0!
        Me.Label18.Width = 0.6666667!
        '
        'txtWeeklyHours
        '
        Me.txtWeeklyHours.CanGrow = False
        Me.txtWeeklyHours.DataField = "WeeklyHours"
        Me.txtWeeklyHours.Height = 0.1666667!
        Me.txtWeeklyHours.Left = 5.072917!
        Me.txtWeeklyHours.Name = "txtWeeklyHours"
        Me.txtWeeklyHours.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtWeeklyHours.Tag = ""
        Me.txtWeeklyHours.Text = "WeeklyHours"
        Me.txtWeeklyHours.Top = 0.1666666!
        Me.txtWeeklyHours.Width = 0.875!
        '
        'Label20
        '
        Me.Label20.Height = 0.15625!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 5.072917!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Weekly Hours"
        Me.Label20.Top = 0!
        Me.Label20.Width = 0.875!
        '
        'txtPaymentType
        '
        Me.txtPaymentType.CanGrow = False
        Me.txtPaymentType.DataField = "PaymentType"
        Me.txtPaymentType.Height = 0.1666667!
        Me.txtPaymentType.Left = 1.114583!
        Me.txtPaymentType.Name = "txtPaymentType"
        Me.txtPaymentType.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtPaymentType.Tag = ""
        Me.txtPaymentType.Text = "PaymentType"
        Me.txtPaymentType.Top = 0.1666666!
        Me.txtPaymentType.Width = 1.0!
        '
        'Label27
        '
        Me.Label27.Height = 0.15625!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 1.114583!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Payment Type"
        Me.Label27.Top = 0!
        Me.Label27.Width = 1.0!
        '
        'Label335
        '
        Me.Label335.Height = 0.1666667!
        Me.Label335.HyperLink = Nothing
        Me.Label335.Left = 2.436111!
        Me.Label335.Name = "Label335"
        Me.Label335.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label335.Tag = "DetachedLabel"
        Me.Label335.Text = "S"
        Me.Label335.Top = 0!
        Me.Label335.Width = 0.1666667!
        '
        'Label341
        '
        Me.Label341.Height = 0.1666667!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 2.602778!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label341.Tag = "DetachedLabel"
        Me.Label341.Text = "M"
        Me.Label341.Top = 0!
        Me.Label341.Width = 0.1666667!
        '
        'Label342
        '
        Me.Label342.Height = 0.1666667!
        Me.Label342.HyperLink = Nothing
        Me.Label342.Left = 2.76875!
        Me.Label342.Name = "Label342"
        Me.Label342.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label342.Tag = "DetachedLabel"
        Me.Label342.Text = "T"
        Me.Label342.Top = 0!
        Me.Label342.Width = 0.1666667!
        '
        'Label343
        '
        Me.Label343.Height = 0.1666667!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 2.936111!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label343.Tag = "DetachedLabel"
        Me.Label343.Text = "W"
        Me.Label343.Top = 0!
        Me.Label343.Width = 0.1666667!
        '
        'Label344
        '
        Me.Label344.Height = 0.1666667!
        Me.Label344.HyperLink = Nothing
        Me.Label344.Left = 3.102778!
        Me.Label344.Name = "Label344"
        Me.Label344.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label344.Tag = "DetachedLabel"
        Me.Label344.Text = "T"
        Me.Label344.Top = 0!
        Me.Label344.Width = 0.1666667!
        '
        'Label345
        '
        Me.Label345.Height = 0.1666667!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 3.265972!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label345.Tag = "DetachedLabel"
        Me.Label345.Text = "F"
        Me.Label345.Top = 0!
        Me.Label345.Width = 0.1666667!
        '
        'Label346
        '
        Me.Label346.Height = 0.1666667!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 3.436111!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label346.Tag = "DetachedLabel"
        Me.Label346.Text = "S"
        Me.Label346.Top = 0!
        Me.Label346.Width = 0.1666667!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 2.197917!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label29.Tag = "DetachedLabel"
        Me.Label29.Text = "V"
        Me.Label29.Top = 0!
        Me.Label29.Width = 0.1666667!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "Variable"
        Me.CheckBox3.Height = 0.1666667!
        Me.CheckBox3.Left = 2.2!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 0.2!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "Sunday"
        Me.CheckBox4.Height = 0.1666667!
        Me.CheckBox4.Left = 2.44!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 0.2!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "Monday"
        Me.CheckBox5.Height = 0.1666667!
        Me.CheckBox5.Left = 2.607!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 0.2!
        Me.CheckBox5.Width = 0.1806!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "Tuesday"
        Me.CheckBox6.Height = 0.1666667!
        Me.CheckBox6.Left = 2.78!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 0.2!
        Me.CheckBox6.Width = 0.1806!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "Wednesday"
        Me.CheckBox7.Height = 0.1666667!
        Me.CheckBox7.Left = 2.95!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 0.2!
        Me.CheckBox7.Width = 0.1806!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "Thursday"
        Me.CheckBox8.Height = 0.1666667!
        Me.CheckBox8.Left = 3.12!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 0.2!
        Me.CheckBox8.Width = 0.1806!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "Friday"
        Me.CheckBox9.Height = 0.1666667!
        Me.CheckBox9.Left = 3.28!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = ""
        Me.CheckBox9.Top = 0.2!
        Me.CheckBox9.Width = 0.1806!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "Saturday"
        Me.CheckBox10.Height = 0.1666667!
        Me.CheckBox10.Left = 3.44!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 0.2!
        Me.CheckBox10.Width = 0.1806!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "FamilyCount"
        Me.TextBox1.Height = 0.1979167!
        Me.TextBox1.Left = 0.0625!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: SkyBlue"
        Me.TextBox1.Text = "FamilyCount"
        Me.TextBox1.Top = 0.09375!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 1.0!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.604!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0!
        Me.Line3.Width = 7.146!
        Me.Line3.X1 = 0.604!
        Me.Line3.X2 = 7.75!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 0!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Line5, Me.Label16})
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.625!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 3.125!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0!
        Me.Line5.Width = 7.792!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 7.792!
        Me.Line5.Y1 = 0!
        Me.Line5.Y2 = 0!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.660417!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal; text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "CARE"
        Me.Label16.Top = 0.04166666!
        Me.Label16.Width = 0.7565833!
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.Label10, Me.txtClassName, Me.Label11, Me.txtScheduleID, Me.Label13, Me.txtPrimaryTeacher, Me.Label14, Me.txtStartDate, Me.Label42, Me.txtStopDate, Me.Label44, Me.Line2})
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.375!
        Me.ScheduleIDHeader.KeepTogether = True
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 2.854167!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.2083333!
        Me.txtProviderName.Width = 1.458333!
        '
        'Label10
        '
        Me.Label10.Height = 0.15625!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 2.854167!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Center/Provider"
        Me.Label10.Top = 0.04166668!
        Me.Label10.Width = 1.458333!
        '
        'txtClassName
        '
        Me.txtClassName.DataField = "ClassName"
        Me.txtClassName.Height = 0.1666667!
        Me.txtClassName.Left = 4.354167!
        Me.txtClassName.Name = "txtClassName"
        Me.txtClassName.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtClassName.Tag = ""
        Me.txtClassName.Text = "ClassName"
        Me.txtClassName.Top = 0.2083333!
        Me.txtClassName.Width = 1.208333!
        '
        'Label11
        '
        Me.Label11.Height = 0.15625!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.354167!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Classroom"
        Me.Label11.Top = 0.04166668!
        Me.Label11.Width = 1.208333!
        '
        'txtScheduleID
        '
        Me.txtScheduleID.CanGrow = False
        Me.txtScheduleID.DataField = "ScheduleID"
        Me.txtScheduleID.Height = 0.1666667!
        Me.txtScheduleID.Left = 0.6041667!
        Me.txtScheduleID.Name = "txtScheduleID"
        Me.txtScheduleID.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtScheduleID.Tag = ""
        Me.txtScheduleID.Text = "ScheduleID"
        Me.txtScheduleID.Top = 0.2083333!
        Me.txtScheduleID.Width = 0.7083333!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.6041667!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Schedule ID"
        Me.Label13.Top = 0.04166668!
        Me.Label13.Width = 0.6979167!
        '
        'txtPrimaryTeacher
        '
        Me.txtPrimaryTeacher.DataField = "PrimaryTeacher"
        Me.txtPrimaryTeacher.Height = 0.1666667!
        Me.txtPrimaryTeacher.Left = 5.604167!
        Me.txtPrimaryTeacher.Name = "txtPrimaryTeacher"
        Me.txtPrimaryTeacher.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtPrimaryTeacher.Tag = ""
        Me.txtPrimaryTeacher.Text = "PrimaryTeacher"
        Me.txtPrimaryTeacher.Top = 0.2083333!
        Me.txtPrimaryTeacher.Width = 1.208333!
        '
        'Label14
        '
        Me.Label14.Height = 0.15625!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 5.604167!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Primary Teacher"
        Me.Label14.Top = 0.04166668!
        Me.Label14.Width = 1.208333!
        '
        'txtStartDate
        '
        Me.txtStartDate.CanGrow = False
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 1.354167!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = "MM/dd/yyyy"
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0.2083333!
        Me.txtStartDate.Width = 0.7083333!
        '
        'Label42
        '
        Me.Label42.Height = 0.15625!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 1.354167!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label42.Tag = ""
        Me.Label42.Text = "Start Date"
        Me.Label42.Top = 0.04166668!
        Me.Label42.Width = 0.7083333!
        '
        'txtStopDate
        '
        Me.txtStopDate.CanGrow = False
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 2.104167!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = "MM/dd/yyyy"
        Me.txtStopDate.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 0.2083333!
        Me.txtStopDate.Width = 0.7076389!
        '
        'Label44
        '
        Me.Label44.Height = 0.15625!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 2.104167!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Stop Date"
        Me.Label44.Top = 0.04166668!
        Me.Label44.Width = 0.7083333!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.604!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0!
        Me.Line2.Width = 7.146!
        Me.Line2.X1 = 0.604!
        Me.Line2.X2 = 7.75!
        Me.Line2.Y1 = 0!
        Me.Line2.Y2 = 0!
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Height = 0!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.txtChildProgramCode, Me.txtChildID})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.2083332!
        Me.ChildIDHeader.KeepTogether = True
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 1.041667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0003332943!
        Me.txtChildName.Width = 2.801333!
        '
        'Label4
        '
        Me.Label4.Height = 0.15625!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.041667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Child Name"
        Me.Label4.Top = 0.4273333!
        Me.Label4.Width = 0.7916667!
        '
        'txtChildProgramCode
        '
        Me.txtChildProgramCode.CanGrow = False
        Me.txtChildProgramCode.DataField = "ProgramName"
        Me.txtChildProgramCode.Height = 0.1666667!
        Me.txtChildProgramCode.Left = 3.938!
        Me.txtChildProgramCode.Name = "txtChildProgramCode"
        Me.txtChildProgramCode.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtChildProgramCode.Tag = ""
        Me.txtChildProgramCode.Text = "ProgramName"
        Me.txtChildProgramCode.Top = 0!
        Me.txtChildProgramCode.Width = 2.874!
        '
        'Label9
        '
        Me.Label9.Height = 0.15625!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.938!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Program Name"
        Me.Label9.Top = 0.427!
        Me.Label9.Width = 1.0!
        '
        'txtChildID
        '
        Me.txtChildID.CanGrow = False
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 0.4166667!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.0003332943!
        Me.txtChildID.Width = 0.5833333!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.4166667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Child ID"
        Me.Label12.Top = 0.4273333!
        Me.Label12.Width = 0.4791667!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.417!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.3856666!
        Me.Line1.Width = 7.333!
        Me.Line1.X1 = 0.417!
        Me.Line1.X2 = 7.75!
        Me.Line1.Y1 = 0.3856666!
        Me.Line1.Y2 = 0.3856666!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'FamiyFeeEffectiveDateHeader
        '
        Me.FamiyFeeEffectiveDateHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyID, Me.Label1, Me.txtParentName, Me.Label2, Me.txtIncomeTotal, Me.Label3, Me.txtFamilySize, Me.Label5, Me.txtFullTimeFee, Me.Label6, Me.txtPartTimeFee, Me.Label7, Me.txtFamilyFeeEffectiveDate, Me.Label8, Me.Label4, Me.Label9, Me.Label12, Me.Line1})
        Me.FamiyFeeEffectiveDateHeader.DataField = "FamilyFeeEffectiveDate"
        Me.FamiyFeeEffectiveDateHeader.Height = 0.594!
        Me.FamiyFeeEffectiveDateHeader.KeepTogether = True
        Me.FamiyFeeEffectiveDateHeader.Name = "FamiyFeeEffectiveDateHeader"
        '
        'txtFamilyID
        '
        Me.txtFamilyID.CanGrow = False
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 0!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.1666667!
        Me.txtFamilyID.Width = 0.5416667!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Family ID"
        Me.Label1.Top = 0!
        Me.Label1.Width = 0.5520833!
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "ParentName"
        Me.txtParentName.Height = 0.1666667!
        Me.txtParentName.Left = 0.5833333!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtParentName.Tag = ""
        Me.txtParentName.Text = "ParentName"
        Me.txtParentName.Top = 0.1666667!
        Me.txtParentName.Width = 1.416667!
        '
        'Label2
        '
        Me.Label2.Height = 0.15625!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5833333!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Primary Parent"
        Me.Label2.Top = 0!
        Me.Label2.Width = 1.416667!
        '
        'txtIncomeTotal
        '
        Me.txtIncomeTotal.CanGrow = False
        Me.txtIncomeTotal.DataField = "IncomeTotal"
        Me.txtIncomeTotal.Height = 0.1666667!
        Me.txtIncomeTotal.Left = 2.041667!
        Me.txtIncomeTotal.Name = "txtIncomeTotal"
        Me.txtIncomeTotal.OutputFormat = "$#,##0.00"
        Me.txtIncomeTotal.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtIncomeTotal.Tag = ""
        Me.txtIncomeTotal.Text = "IncomeTotal"
        Me.txtIncomeTotal.Top = 0.1666667!
        Me.txtIncomeTotal.Width = 0.6645833!
        '
        'Label3
        '
        Me.Label3.Height = 0.15625!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.041667!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Income"
        Me.Label3.Top = 0!
        Me.Label3.Width = 0.6666667!
        '
        'txtFamilySize
        '
        Me.txtFamilySize.CanGrow = False
        Me.txtFamilySize.DataField = "FamilySize"
        Me.txtFamilySize.Height = 0.1666667!
        Me.txtFamilySize.Left = 2.75!
        Me.txtFamilySize.Name = "txtFamilySize"
        Me.txtFamilySize.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtFamilySize.Tag = ""
        Me.txtFamilySize.Text = "FamilySize"
        Me.txtFamilySize.Top = 0.1666667!
        Me.txtFamilySize.Width = 0.70625!
        '
        'Label5
        '
        Me.Label5.Height = 0.15625!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.75!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Family Size"
        Me.Label5.Top = 0!
        Me.Label5.Width = 0.6979167!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.CanGrow = False
        Me.txtFullTimeFee.DataField = "FullTimeFee"
        Me.txtFullTimeFee.Height = 0.1666667!
        Me.txtFullTimeFee.Left = 3.5!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = "$#,##0.00"
        Me.txtFullTimeFee.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = "FullTimeFee"
        Me.txtFullTimeFee.Top = 0.1666667!
        Me.txtFullTimeFee.Width = 0.875!
        '
        'Label6
        '
        Me.Label6.Height = 0.15625!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.5!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Full Time Fee"
        Me.Label6.Top = 0!
        Me.Label6.Width = 0.875!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.CanGrow = False
        Me.txtPartTimeFee.DataField = "PartTimeFee"
        Me.txtPartTimeFee.Height = 0.1666667!
        Me.txtPartTimeFee.Left = 4.416667!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = "$#,##0.00"
        Me.txtPartTimeFee.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = "PartTimeFee"
        Me.txtPartTimeFee.Top = 0.1666667!
        Me.txtPartTimeFee.Width = 0.875!
        '
        'Label7
        '
        Me.Label7.Height = 0.15625!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.416667!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Part Time Fee"
        Me.Label7.Top = 0!
        Me.Label7.Width = 0.875!
        '
        'txtFamilyFeeEffectiveDate
        '
        Me.txtFamilyFeeEffectiveDate.CanGrow = False
        Me.txtFamilyFeeEffectiveDate.DataField = "FamilyFeeEffectiveDate"
        Me.txtFamilyFeeEffectiveDate.Height = 0.1666667!
        Me.txtFamilyFeeEffectiveDate.Left = 5.333333!
        Me.txtFamilyFeeEffectiveDate.Name = "txtFamilyFeeEffectiveDate"
        Me.txtFamilyFeeEffectiveDate.OutputFormat = "MM/dd/yyyy"
        Me.txtFamilyFeeEffectiveDate.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.txtFamilyFeeEffectiveDate.Tag = ""
        Me.txtFamilyFeeEffectiveDate.Text = "FamilyFeeEffectiveDate"
        Me.txtFamilyFeeEffectiveDate.Top = 0.1666667!
        Me.txtFamilyFeeEffectiveDate.Width = 1.541667!
        '
        'Label8
        '
        Me.Label8.Height = 0.15625!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.333333!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Family Fee Effective Date"
        Me.Label8.Top = 0!
        Me.Label8.Width = 1.541667!
        '
        'FamiyFeeEffectiveDateFooter
        '
        Me.FamiyFeeEffectiveDateFooter.CanGrow = False
        Me.FamiyFeeEffectiveDateFooter.Height = 0!
        Me.FamiyFeeEffectiveDateFooter.KeepTogether = True
        Me.FamiyFeeEffectiveDateFooter.Name = "FamiyFeeEffectiveDateFooter"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.CanGrow = False
        Me.ReportHeader1.Height = 0!
        Me.ReportHeader1.Name = "ReportHeader1"
        Me.ReportHeader1.Visible = False
        '
        'ReportFooter1
        '
        Me.ReportFooter1.CanGrow = False
        Me.ReportFooter1.Height = 0!
        Me.ReportFooter1.KeepTogether = True
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.CanGrow = False
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box84, Me.Label22, Me.Label59, Me.lblClassroom, Me.Label83, Me.Line41, Me.Label51, Me.Label69, Me.lblShowSchedules, Me.Label54, Me.CheckBox1, Me.CheckBox2, Me.Line4, Me.TextBox18, Me.Label21, Me.TextBox19, Me.Label23, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox29, Me.Label43, Me.TextBox35, Me.Label40, Me.TextBox2, Me.TextBox3})
        Me.CriteriaHeader.Height = 1.469!
        Me.CriteriaHeader.KeepTogether = True
        Me.CriteriaHeader.Name = "CriteriaHeader"
        Me.CriteriaHeader.Visible = False
        '
        'Box84
        '
        Me.Box84.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box84.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box84.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box84.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box84.Height = 1.25!
        Me.Box84.Left = 0.041!
        Me.Box84.Name = "Box84"
        Me.Box84.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box84.Tag = ""
        Me.Box84.Top = 0.125!
        Me.Box84.Width = 7.448!
        '
        'Label22
        '
        Me.Label22.Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.125!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Center/Provider:"
        Me.Label22.Top = 1.125!
        Me.Label22.Width = 0.875!
        '
        'Label59
        '
        Me.Label59.Height = 0.1666667!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 3.541667!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label59.Tag = ""
        Me.Label59.Text = "Effective Date:"
        Me.Label59.Top = 0.5!
        Me.Label59.Width = 0.9583333!
        '
        'lblClassroom
        '
        Me.lblClassroom.Height = 0.1666667!
        Me.lblClassroom.HyperLink = Nothing
        Me.lblClassroom.Left = 0.125!
        Me.lblClassroom.Name = "lblClassroom"
        Me.lblClassroom.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblClassroom.Tag = ""
        Me.lblClassroom.Text = "Program Group:"
        Me.lblClassroom.Top = 0.9166667!
        Me.lblClassroom.Width = 0.875!
        '
        'Label83
        '
        Me.Label83.Height = 0.2083333!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.08333334!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "background-color: Silver; color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label83.Tag = ""
        Me.Label83.Text = "Criteria"
        Me.Label83.Top = 0!
        Me.Label83.Width = 0.6666667!
        '
        'Line41
        '
        Me.Line41.Height = 0!
        Me.Line41.Left = 0!
        Me.Line41.LineColor = System.Drawing.Color.FromArgb(0, 0, 128)
        Me.Line41.LineWeight = 2.0!
        Me.Line41.Name = "Line41"
        Me.Line41.Tag = ""
        Me.Line41.Top = 1.375!
        Me.Line41.Width = 7.791667!
        Me.Line41.X1 = 0!
        Me.Line41.X2 = 7.791667!
        Me.Line41.Y1 = 1.375!
        Me.Line41.Y2 = 1.375!
        '
        'Label51
        '
        Me.Label51.Height = 0.1666667!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 3.541667!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label51.Tag = ""
        Me.Label51.Text = "Classroom:"
        Me.Label51.Top = 0.2916667!
        Me.Label51.Width = 0.9583333!
        '
        'Label69
        '
        Me.Label69.Height = 0.1666667!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 3.541667!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = "Show Children:"
        Me.Label69.Top = 0.9166667!
        Me.Label69.Width = 0.9583333!
        '
        'lblShowSchedules
        '
        Me.lblShowSchedules.Height = 0.1666667!
        Me.lblShowSchedules.HyperLink = Nothing
        Me.lblShowSchedules.Left = 3.541667!
        Me.lblShowSchedules.Name = "lblShowSchedules"
        Me.lblShowSchedules.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblShowSchedules.Tag = ""
        Me.lblShowSchedules.Text = "Show Schedules:"
        Me.lblShowSchedules.Top = 1.125!
        Me.lblShowSchedules.Width = 0.9583333!
        '
        'Label54
        '
        Me.Label54.Height = 0.1666667!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 3.541667!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Billed Status:"
        Me.Label54.Top = 0.7083333!
        Me.Label54.Width = 0.9583333!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "Cri_ShowChildren"
        Me.CheckBox1.Height = 0.1666667!
        Me.CheckBox1.Left = 4.542!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "ShowChildren"
        Me.CheckBox1.Top = 0.9170001!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "Cri_ShowSchedules"
        Me.CheckBox2.Height = 0.1666667!
        Me.CheckBox2.Left = 4.542!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "ShowSchedules"
        Me.CheckBox2.Top = 1.1253!
        Me.CheckBox2.Width = 0.1806!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.4167!
        Me.Line4.Width = 7.7917!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 7.7917!
        Me.Line4.Y1 = 1.4167!
        Me.Line4.Y2 = 1.4167!
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = False
        Me.TextBox18.DataField = "Cri_DivisionName"
        Me.TextBox18.Height = 0.167!
        Me.TextBox18.Left = 1.042!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox18.Text = "DivisionName"
        Me.TextBox18.Top = 0.302!
        Me.TextBox18.Width = 1.625!
        '
        'Label21
        '
        Me.Label21.Height = 0.167!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.125!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "background-color: Silver; font-size: 8pt; ddo-char-set: 1"
        Me.Label21.Text = "Division:"
        Me.Label21.Top = 0.302!
        Me.Label21.Width = 0.875!
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = False
        Me.TextBox19.DataField = "Cri_SpecialistName"
        Me.TextBox19.Height = 0.167!
        Me.TextBox19.Left = 1.042!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox19.Text = "SpecialistName"
        Me.TextBox19.Top = 0.5!
        Me.TextBox19.Width = 1.625!
        '
        'Label23
        '
        Me.Label23.Height = 0.167!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.125!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "background-color: Silver; font-size: 8pt; ddo-char-set: 1"
        Me.Label23.Text = "Specialist:"
        Me.Label23.Top = 0.5!
        Me.Label23.Width = 0.875!
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = False
        Me.TextBox20.DataField = "Cri_ProviderName"
        Me.TextBox20.Height = 0.167!
        Me.TextBox20.Left = 1.042!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox20.Text = "ProviderName"
        Me.TextBox20.Top = 1.125!
        Me.TextBox20.Width = 1.625!
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = False
        Me.TextBox21.DataField = "Cri_ClassroomName"
        Me.TextBox21.Height = 0.167!
        Me.TextBox21.Left = 4.542!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox21.Text = "ClassroomName"
        Me.TextBox21.Top = 0.2909999!
        Me.TextBox21.Width = 1.625!
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = False
        Me.TextBox22.DataField = "Cri_ProgramName"
        Me.TextBox22.Height = 0.167!
        Me.TextBox22.Left = 1.042!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox22.Text = "ProgramName"
        Me.TextBox22.Top = 0.708!
        Me.TextBox22.Width = 1.625!
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = False
        Me.TextBox29.DataField = "Cri_EffectiveDateFrom"
        Me.TextBox29.Height = 0.167!
        Me.TextBox29.Left = 4.542!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.OutputFormat = "M/d/yyyy"
        Me.TextBox29.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox29.Text = "EffectiveDateFrom"
        Me.TextBox29.Top = 0.5!
        Me.TextBox29.Width = 0.802!
        '
        'Label43
        '
        Me.Label43.Height = 0.167!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 5.343999!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.Label43.Text = "to"
        Me.Label43.Top = 0.5!
        Me.Label43.Width = 0.198!
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = False
        Me.TextBox35.DataField = "Cri_EffectiveDateTo"
        Me.TextBox35.Height = 0.167!
        Me.TextBox35.Left = 5.541999!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.OutputFormat = "M/d/yyyy"
        Me.TextBox35.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox35.Text = "EffectiveDateTo"
        Me.TextBox35.Top = 0.5!
        Me.TextBox35.Width = 0.802!
        '
        'Label40
        '
        Me.Label40.Height = 0.167!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.125!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "background-color: Silver; font-size: 8pt; ddo-char-set: 1"
        Me.Label40.Text = "Program:"
        Me.Label40.Top = 0.7080001!
        Me.Label40.Width = 0.875!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "Cri_ProgramGroupName"
        Me.TextBox2.Height = 0.167!
        Me.TextBox2.Left = 1.042!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox2.Text = "ProgramGroupName"
        Me.TextBox2.Top = 0.9170001!
        Me.TextBox2.Width = 1.625!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "Cri_BilledStatus"
        Me.TextBox3.Height = 0.167!
        Me.TextBox3.Left = 4.542!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.TextBox3.Text = "BilledStatus"
        Me.TextBox3.Top = 0.708!
        Me.TextBox3.Width = 1.625!
        '
        'CriteriaFooter
        '
        Me.CriteriaFooter.Height = 0!
        Me.CriteriaFooter.Name = "CriteriaFooter"
        Me.CriteriaFooter.Visible = False
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 0!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Height = 0!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'WaivedFeeReport
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeeListing]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.75!
        Me.PageSettings.Margins.Left = 0.35!
        Me.PageSettings.Margins.Right = 0.35!
        Me.PageSettings.Margins.Top = 0.75!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.792!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.FamiyFeeEffectiveDateHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.FamiyFeeEffectiveDateFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.CriteriaFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleDetailProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeeklyHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label335, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryTeacher, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildProgramCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblClassroom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShowSchedules, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents txtScheduleDetailProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPaymentType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label335 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label341 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label342 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label343 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label344 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label345 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label346 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtClassName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPrimaryTeacher As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FamiyFeeEffectiveDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamiyFeeEffectiveDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtIncomeTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilySize As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyFeeEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CriteriaFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblClassroom As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box84 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line41 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblShowSchedules As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox35 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
