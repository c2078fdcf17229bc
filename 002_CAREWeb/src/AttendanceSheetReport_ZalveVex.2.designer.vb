Partial Public Class AttendanceSheetReport_ZalveVex
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_ZalveVex))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtDayOfWeek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line416 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line418 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line421 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line584 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line588 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line598 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TimeSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label518 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label511 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label582 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label526 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label593 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label591 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label508 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label525 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label517 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label581 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label524 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line512 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line513 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line514 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line516 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line520 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line527 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line583 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line586 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line590 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line592 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line594 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.txtTimeSheetID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box507 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.TimeSheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label536 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramDisplayHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramDisplayFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Page2_Header = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Page2_Footer = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtDayOfWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label517, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeSheetID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDayOfWeek, Me.Box325, Me.txtHasService, Me.txtCalendarDate, Me.Line415, Me.Line416, Me.Line418, Me.Line419, Me.Line420, Me.Line421, Me.Line422, Me.Line584, Me.Line588, Me.Line598})
        Me.Detail.Height = 0.1979167!
        Me.Detail.Name = "Detail"
        '
        'txtDayOfWeek
        '
        Me.txtDayOfWeek.DataField = "DayOfWeek"
        Me.txtDayOfWeek.Height = 0.1458333!
        Me.txtDayOfWeek.Left = 0.525!
        Me.txtDayOfWeek.Name = "txtDayOfWeek"
        Me.txtDayOfWeek.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtDayOfWeek.Tag = ""
        Me.txtDayOfWeek.Text = "DayOfWeek"
        Me.txtDayOfWeek.Top = 0.0!
        Me.txtDayOfWeek.Width = 0.308!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.1979167!
        Me.Box325.Left = 0.005!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 0.0!
        Me.Box325.Width = 8.0!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 2.005!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.0!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 1.0!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 0.047!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.OutputFormat = ""
        Me.txtCalendarDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.0!
        Me.txtCalendarDate.Width = 0.442!
        '
        'Line415
        '
        Me.Line415.Height = 0.1979167!
        Me.Line415.Left = 0.525!
        Me.Line415.LineWeight = 0.0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0.0!
        Me.Line415.Width = 0.0!
        Me.Line415.X1 = 0.525!
        Me.Line415.X2 = 0.525!
        Me.Line415.Y1 = 0.0!
        Me.Line415.Y2 = 0.1979167!
        '
        'Line416
        '
        Me.Line416.Height = 0.1979167!
        Me.Line416.Left = 1.307!
        Me.Line416.LineWeight = 0.0!
        Me.Line416.Name = "Line416"
        Me.Line416.Tag = ""
        Me.Line416.Top = 0.0!
        Me.Line416.Width = 0.0!
        Me.Line416.X1 = 1.307!
        Me.Line416.X2 = 1.307!
        Me.Line416.Y1 = 0.0!
        Me.Line416.Y2 = 0.1979167!
        '
        'Line418
        '
        Me.Line418.Height = 0.1979167!
        Me.Line418.Left = 3.219!
        Me.Line418.LineWeight = 0.0!
        Me.Line418.Name = "Line418"
        Me.Line418.Tag = ""
        Me.Line418.Top = 0.0!
        Me.Line418.Width = 0.0!
        Me.Line418.X1 = 3.219!
        Me.Line418.X2 = 3.219!
        Me.Line418.Y1 = 0.0!
        Me.Line418.Y2 = 0.1979167!
        '
        'Line419
        '
        Me.Line419.Height = 0.1979167!
        Me.Line419.Left = 2.84875!
        Me.Line419.LineWeight = 3.0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0.0!
        Me.Line419.Width = 0.0!
        Me.Line419.X1 = 2.84875!
        Me.Line419.X2 = 2.84875!
        Me.Line419.Y1 = 0.0!
        Me.Line419.Y2 = 0.1979167!
        '
        'Line420
        '
        Me.Line420.Height = 0.1979167!
        Me.Line420.Left = 3.786!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 0.0!
        Me.Line420.Width = 0.0!
        Me.Line420.X1 = 3.786!
        Me.Line420.X2 = 3.786!
        Me.Line420.Y1 = 0.0!
        Me.Line420.Y2 = 0.1979167!
        '
        'Line421
        '
        Me.Line421.Height = 0.1979167!
        Me.Line421.Left = 5.156!
        Me.Line421.LineWeight = 0.0!
        Me.Line421.Name = "Line421"
        Me.Line421.Tag = ""
        Me.Line421.Top = 0.0!
        Me.Line421.Width = 0.0!
        Me.Line421.X1 = 5.156!
        Me.Line421.X2 = 5.156!
        Me.Line421.Y1 = 0.0!
        Me.Line421.Y2 = 0.1979167!
        '
        'Line422
        '
        Me.Line422.Height = 0.1979167!
        Me.Line422.Left = 6.532001!
        Me.Line422.LineWeight = 0.0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 0.0!
        Me.Line422.Width = 0.0!
        Me.Line422.X1 = 6.532001!
        Me.Line422.X2 = 6.532001!
        Me.Line422.Y1 = 0.0!
        Me.Line422.Y2 = 0.1979167!
        '
        'Line584
        '
        Me.Line584.Height = 0.1979167!
        Me.Line584.Left = 4.182!
        Me.Line584.LineWeight = 0.0!
        Me.Line584.Name = "Line584"
        Me.Line584.Tag = ""
        Me.Line584.Top = 0.0!
        Me.Line584.Width = 0.0!
        Me.Line584.X1 = 4.182!
        Me.Line584.X2 = 4.182!
        Me.Line584.Y1 = 0.0!
        Me.Line584.Y2 = 0.1979167!
        '
        'Line588
        '
        Me.Line588.Height = 0.1979167!
        Me.Line588.Left = 4.723!
        Me.Line588.LineWeight = 3.0!
        Me.Line588.Name = "Line588"
        Me.Line588.Tag = ""
        Me.Line588.Top = 0.0!
        Me.Line588.Width = 0.0!
        Me.Line588.X1 = 4.723!
        Me.Line588.X2 = 4.723!
        Me.Line588.Y1 = 0.0!
        Me.Line588.Y2 = 0.1979167!
        '
        'Line598
        '
        Me.Line598.Height = 0.1979167!
        Me.Line598.Left = 0.905!
        Me.Line598.LineWeight = 0.0!
        Me.Line598.Name = "Line598"
        Me.Line598.Tag = ""
        Me.Line598.Top = 0.0!
        Me.Line598.Width = 0.0!
        Me.Line598.X1 = 0.905!
        Me.Line598.X2 = 0.905!
        Me.Line598.Y1 = 0.0!
        Me.Line598.Y2 = 0.1979167!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDate})
        Me.PageFooter.Height = 0.1360839!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtDate
        '
        Me.txtDate.DataField = "Date"
        Me.txtDate.Height = 0.136!
        Me.txtDate.Left = 7.156!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: right"
        Me.txtDate.Tag = ""
        Me.txtDate.Text = "Date"
        Me.txtDate.Top = 0.0!
        Me.txtDate.Width = 0.7916667!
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
        Me.ProviderNameFooter.Height = 0.01041667!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text760, Me.Text761, Me.ProviderName})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.945333!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Text760
        '
        Me.Text760.DataField = "=[ProviderAddress1] + "" "" + [ProviderAddress2]"
        Me.Text760.Height = 0.25!
        Me.Text760.Left = 0.973!
        Me.Text760.Name = "Text760"
        Me.Text760.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.Text760.Tag = ""
        Me.Text760.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2]"
        Me.Text760.Top = 2.489!
        Me.Text760.Width = 3.75!
        '
        'Text761
        '
        Me.Text761.DataField = "=[ProviderCity] + "", "" + [ProviderState] + "" "" + [ProviderZipCode]"
        Me.Text761.Height = 0.2083333!
        Me.Text761.Left = 0.973!
        Me.Text761.Name = "Text761"
        Me.Text761.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.Text761.Tag = ""
        Me.Text761.Text = "=[ProviderCity] & "", "" & [ProviderState] & "" "" & [ProviderZipCode]"
        Me.Text761.Top = 2.737!
        Me.Text761.Width = 3.75!
        '
        'ProviderName
        '
        Me.ProviderName.DataField = "ProviderName"
        Me.ProviderName.Height = 0.2083333!
        Me.ProviderName.Left = 0.973!
        Me.ProviderName.Name = "ProviderName"
        Me.ProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.ProviderName.Tag = ""
        Me.ProviderName.Text = "ProviderName"
        Me.ProviderName.Top = 2.277!
        Me.ProviderName.Width = 3.75!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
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
        'TimeSheetIDHeader
        '
        Me.TimeSheetIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label53, Me.TextBox1, Me.Label518, Me.Label511, Me.Label510, Me.Label582, Me.Label526, Me.Label585, Me.Label593, Me.Label591, Me.Label508, Me.Label608, Me.Label525, Me.Label517, Me.Label581, Me.Label524, Me.Line512, Me.Line513, Me.Line514, Me.Line516, Me.Line520, Me.Line527, Me.Line583, Me.Line586, Me.Line590, Me.Line592, Me.Line594, Me.Label2, Me.Barcode1, Me.txtTimeSheetID, Me.Label3, Me.Label472, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.TextBox17, Me.TextBox3, Me.TextBox5, Me.TextBox6, Me.TextBox8, Me.TextBox19, Me.TextBox9, Me.TextBox10, Me.Text574, Me.TextBox12, Me.TextBox15, Me.Label32, Me.Label33, Me.TextBox2, Me.TextBox4, Me.Label34, Me.TextBox7, Me.TextBox11, Me.TextBox16, Me.Box507, Me.LogoImage})
        Me.TimeSheetIDHeader.Height = 3.081!
        Me.TimeSheetIDHeader.Name = "TimeSheetIDHeader"
        '
        'Label53
        '
        Me.Label53.Height = 0.349!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 2.682!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Attendance Claims are due by the 5th working day for prior month's service." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Attendance" &
    " Claim instructions are located on the back side of this form."
        Me.Label53.Top = 1.519!
        Me.Label53.Width = 5.130001!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "BirthDate"
        Me.TextBox1.Height = 0.1676667!
        Me.TextBox1.Left = 5.909!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = "M/d/yyyy"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "BirthDate"
        Me.TextBox1.Top = 0.9220001!
        Me.TextBox1.Width = 0.823!
        '
        'Label518
        '
        Me.Label518.Height = 0.28125!
        Me.Label518.HyperLink = Nothing
        Me.Label518.Left = 0.9!
        Me.Label518.Name = "Label518"
        Me.Label518.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label518.Tag = ""
        Me.Label518.Text = "Time " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In"
        Me.Label518.Top = 2.746!
        Me.Label518.Width = 0.4066667!
        '
        'Label511
        '
        Me.Label511.Height = 0.2769999!
        Me.Label511.HyperLink = Nothing
        Me.Label511.Left = 0.046!
        Me.Label511.Name = "Label511"
        Me.Label511.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label511.Tag = ""
        Me.Label511.Text = "Day Of Month"
        Me.Label511.Top = 2.789!
        Me.Label511.Width = 0.4793333!
        '
        'Label510
        '
        Me.Label510.Height = 0.2400276!
        Me.Label510.HyperLink = Nothing
        Me.Label510.Left = 0.525!
        Me.Label510.Name = "Label510"
        Me.Label510.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label510.Tag = ""
        Me.Label510.Text = "Day"
        Me.Label510.Top = 2.786!
        Me.Label510.Width = 0.312!
        '
        'Label582
        '
        Me.Label582.Height = 0.28125!
        Me.Label582.HyperLink = Nothing
        Me.Label582.Left = 3.219!
        Me.Label582.Name = "Label582"
        Me.Label582.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label582.Tag = ""
        Me.Label582.Text = "Provider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Initial"
        Me.Label582.Top = 2.744!
        Me.Label582.Width = 0.5261106!
        '
        'Label526
        '
        Me.Label526.Height = 0.28125!
        Me.Label526.HyperLink = Nothing
        Me.Label526.Left = 3.786!
        Me.Label526.Name = "Label526"
        Me.Label526.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label526.Tag = ""
        Me.Label526.Text = "Time  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In"
        Me.Label526.Top = 2.746!
        Me.Label526.Width = 0.3959999!
        '
        'Label585
        '
        Me.Label585.Height = 0.2805555!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 4.182!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label585.Tag = ""
        Me.Label585.Text = "Provider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Initial"
        Me.Label585.Top = 2.747!
        Me.Label585.Width = 0.4947777!
        '
        'Label593
        '
        Me.Label593.Height = 0.2805555!
        Me.Label593.HyperLink = Nothing
        Me.Label593.Left = 6.592999!
        Me.Label593.Name = "Label593"
        Me.Label593.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label593.Tag = ""
        Me.Label593.Text = "REASON FOR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ABSENCE"
        Me.Label593.Top = 2.745083!
        Me.Label593.Width = 1.355!
        '
        'Label591
        '
        Me.Label591.Height = 0.2805555!
        Me.Label591.HyperLink = Nothing
        Me.Label591.Left = 5.188001!
        Me.Label591.Name = "Label591"
        Me.Label591.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label591.Tag = ""
        Me.Label591.Text = "PARENT/GUARDIAN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FULL SIGNATURE"
        Me.Label591.Top = 2.748!
        Me.Label591.Width = 1.312001!
        '
        'Label508
        '
        Me.Label508.Height = 0.2709998!
        Me.Label508.HyperLink = Nothing
        Me.Label508.Left = 5.104!
        Me.Label508.Name = "Label508"
        Me.Label508.Style = "color: Black; font-family: Times New Roman; font-size: 6.75pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label508.Tag = ""
        Me.Label508.Text = "PARENT/GUARDIAN SIGN OUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OR SIGN VERIFYING ABSENCE"
        Me.Label508.Top = 2.473!
        Me.Label508.Width = 2.844!
        '
        'Label608
        '
        Me.Label608.Height = 0.28125!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 4.76!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label608.Tag = ""
        Me.Label608.Text = "Time " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Out"
        Me.Label608.Top = 2.747!
        Me.Label608.Width = 0.344!
        '
        'Label525
        '
        Me.Label525.Height = 0.28125!
        Me.Label525.HyperLink = Nothing
        Me.Label525.Left = 2.864583!
        Me.Label525.Name = "Label525"
        Me.Label525.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label525.Tag = ""
        Me.Label525.Text = "Time " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Out"
        Me.Label525.Top = 2.745083!
        Me.Label525.Width = 0.3544171!
        '
        'Label517
        '
        Me.Label517.Height = 0.2710833!
        Me.Label517.HyperLink = Nothing
        Me.Label517.Left = 0.905!
        Me.Label517.Name = "Label517"
        Me.Label517.Style = "color: Black; font-family: Times New Roman; font-size: 6.75pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label517.Tag = ""
        Me.Label517.Text = "PARENT/GUARDIAN SIGN IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THIS COLUMN ONLY"
        Me.Label517.Top = 2.473!
        Me.Label517.Width = 1.906!
        '
        'Label581
        '
        Me.Label581.Height = 0.28125!
        Me.Label581.HyperLink = Nothing
        Me.Label581.Left = 1.333!
        Me.Label581.Name = "Label581"
        Me.Label581.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label581.Tag = ""
        Me.Label581.Text = "PARENTS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FULL SIGNATURE/ABSENCE"
        Me.Label581.Top = 2.746!
        Me.Label581.Width = 1.510583!
        '
        'Label524
        '
        Me.Label524.Height = 0.2724162!
        Me.Label524.HyperLink = Nothing
        Me.Label524.Left = 2.844!
        Me.Label524.Name = "Label524"
        Me.Label524.Style = "color: Black; font-family: Times New Roman; font-size: 6.75pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label524.Tag = ""
        Me.Label524.Text = "PROVIDER MUST INITIAL IF CHILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HAS A SPLIT SCHEDULE"
        Me.Label524.Top = 2.473!
        Me.Label524.Width = 1.833!
        '
        'Line512
        '
        Me.Line512.Height = 0.334749!
        Me.Line512.Left = 0.525!
        Me.Line512.LineWeight = 0.0!
        Me.Line512.Name = "Line512"
        Me.Line512.Tag = ""
        Me.Line512.Top = 2.744!
        Me.Line512.Width = 0.0!
        Me.Line512.X1 = 0.525!
        Me.Line512.X2 = 0.525!
        Me.Line512.Y1 = 2.744!
        Me.Line512.Y2 = 3.078749!
        '
        'Line513
        '
        Me.Line513.Height = 0.6057489!
        Me.Line513.Left = 0.9!
        Me.Line513.LineWeight = 0.0!
        Me.Line513.Name = "Line513"
        Me.Line513.Tag = ""
        Me.Line513.Top = 2.473!
        Me.Line513.Width = 0.0!
        Me.Line513.X1 = 0.9!
        Me.Line513.X2 = 0.9!
        Me.Line513.Y1 = 2.473!
        Me.Line513.Y2 = 3.078749!
        '
        'Line514
        '
        Me.Line514.Height = 0.608!
        Me.Line514.Left = 4.723001!
        Me.Line514.LineWeight = 3.0!
        Me.Line514.Name = "Line514"
        Me.Line514.Tag = ""
        Me.Line514.Top = 2.473!
        Me.Line514.Width = 0.0!
        Me.Line514.X1 = 4.723001!
        Me.Line514.X2 = 4.723001!
        Me.Line514.Y1 = 2.473!
        Me.Line514.Y2 = 3.081!
        '
        'Line516
        '
        Me.Line516.Height = 0.0009999275!
        Me.Line516.Left = 2.797762E-14!
        Me.Line516.LineWeight = 0.0!
        Me.Line516.Name = "Line516"
        Me.Line516.Tag = ""
        Me.Line516.Top = 2.744!
        Me.Line516.Width = 8.005!
        Me.Line516.X1 = 2.797762E-14!
        Me.Line516.X2 = 8.005!
        Me.Line516.Y1 = 2.745!
        Me.Line516.Y2 = 2.744!
        '
        'Line520
        '
        Me.Line520.Height = 0.608!
        Me.Line520.Left = 2.84375!
        Me.Line520.LineWeight = 3.0!
        Me.Line520.Name = "Line520"
        Me.Line520.Tag = ""
        Me.Line520.Top = 2.473!
        Me.Line520.Width = 0.0002501011!
        Me.Line520.X1 = 2.844!
        Me.Line520.X2 = 2.84375!
        Me.Line520.Y1 = 2.473!
        Me.Line520.Y2 = 3.081!
        '
        'Line527
        '
        Me.Line527.Height = 0.322917!
        Me.Line527.Left = 3.219!
        Me.Line527.LineWeight = 0.0!
        Me.Line527.Name = "Line527"
        Me.Line527.Tag = ""
        Me.Line527.Top = 2.744!
        Me.Line527.Width = 0.0!
        Me.Line527.X1 = 3.219!
        Me.Line527.X2 = 3.219!
        Me.Line527.Y1 = 2.744!
        Me.Line527.Y2 = 3.066917!
        '
        'Line583
        '
        Me.Line583.Height = 0.3333342!
        Me.Line583.Left = 3.786!
        Me.Line583.LineWeight = 0.0!
        Me.Line583.Name = "Line583"
        Me.Line583.Tag = ""
        Me.Line583.Top = 2.745!
        Me.Line583.Width = 0.0!
        Me.Line583.X1 = 3.786!
        Me.Line583.X2 = 3.786!
        Me.Line583.Y1 = 2.745!
        Me.Line583.Y2 = 3.078334!
        '
        'Line586
        '
        Me.Line586.Height = 0.333334!
        Me.Line586.Left = 4.182!
        Me.Line586.LineWeight = 0.0!
        Me.Line586.Name = "Line586"
        Me.Line586.Tag = ""
        Me.Line586.Top = 2.746!
        Me.Line586.Width = 0.0!
        Me.Line586.X1 = 4.182!
        Me.Line586.X2 = 4.182!
        Me.Line586.Y1 = 2.746!
        Me.Line586.Y2 = 3.079334!
        '
        'Line590
        '
        Me.Line590.Height = 0.322222!
        Me.Line590.Left = 5.156!
        Me.Line590.LineWeight = 0.0!
        Me.Line590.Name = "Line590"
        Me.Line590.Tag = ""
        Me.Line590.Top = 2.744!
        Me.Line590.Width = 0.0!
        Me.Line590.X1 = 5.156!
        Me.Line590.X2 = 5.156!
        Me.Line590.Y1 = 2.744!
        Me.Line590.Y2 = 3.066222!
        '
        'Line592
        '
        Me.Line592.Height = 0.332639!
        Me.Line592.Left = 6.532001!
        Me.Line592.LineWeight = 0.0!
        Me.Line592.Name = "Line592"
        Me.Line592.Tag = ""
        Me.Line592.Top = 2.734!
        Me.Line592.Width = 0.0!
        Me.Line592.X1 = 6.532001!
        Me.Line592.X2 = 6.532001!
        Me.Line592.Y1 = 2.734!
        Me.Line592.Y2 = 3.066639!
        '
        'Line594
        '
        Me.Line594.Height = 0.322917!
        Me.Line594.Left = 1.307!
        Me.Line594.LineWeight = 0.0!
        Me.Line594.Name = "Line594"
        Me.Line594.Tag = ""
        Me.Line594.Top = 2.744!
        Me.Line594.Width = 0.0!
        Me.Line594.X1 = 1.307!
        Me.Line594.X2 = 1.307!
        Me.Line594.Y1 = 2.744!
        Me.Line594.Y2 = 3.066917!
        '
        'Label2
        '
        Me.Label2.Height = 0.1450001!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.506!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label2.Tag = ""
        Me.Label2.Text = "CHILD CARE ATTENDANCE CLAIM"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 2.344!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.Code128Options = ""
        Me.Barcode1.Code49Options = ""
        Me.Barcode1.DataField = "Barcode"
        Me.Barcode1.DataMatrixOptions = ""
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.GS1CompositeOptions = ""
        Me.Barcode1.Height = 0.197!
        Me.Barcode1.Left = 6.574001!
        Me.Barcode1.MaxiCodeOptions = ""
        Me.Barcode1.MicroPDF417Options = ""
        Me.Barcode1.MicroQRCodeOptions = ""
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.PDF417Options = ""
        Me.Barcode1.QRCodeOptions = ""
        Me.Barcode1.QuietZoneBottom = 0.0!
        Me.Barcode1.QuietZoneLeft = 0.0!
        Me.Barcode1.QuietZoneRight = 0.0!
        Me.Barcode1.QuietZoneTop = 0.0!
        Me.Barcode1.RssExpandedStackedOptions = ""
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.1820001!
        Me.Barcode1.Width = 0.9159999!
        '
        'txtTimeSheetID
        '
        Me.txtTimeSheetID.DataField = "TimeSheetID"
        Me.txtTimeSheetID.Height = 0.135!
        Me.txtTimeSheetID.Left = 1.029!
        Me.txtTimeSheetID.Name = "txtTimeSheetID"
        Me.txtTimeSheetID.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtTimeSheetID.Tag = ""
        Me.txtTimeSheetID.Text = "TimeSheetID"
        Me.txtTimeSheetID.Top = 0.794!
        Me.txtTimeSheetID.Width = 0.6570001!
        '
        'Label3
        '
        Me.Label3.Height = 0.135!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = -9.313226E-10!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Attendance Sheet #:"
        Me.Label3.Top = 0.794!
        Me.Label3.Width = 1.029!
        '
        'Label472
        '
        Me.Label472.Height = 0.1666667!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 0.1590004!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Provider:"
        Me.Label472.Top = 1.992!
        Me.Label472.Width = 0.5199999!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666666!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 2.682!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Care Type:"
        Me.Label21.Top = 0.5050001!
        Me.Label21.Width = 0.52!
        '
        'Label22
        '
        Me.Label22.Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 2.682!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Case Manager:"
        Me.Label22.Top = 0.3380002!
        Me.Label22.Width = 0.749!
        '
        'Label23
        '
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 2.689!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Period:"
        Me.Label23.Top = 0.705!
        Me.Label23.Width = 0.3800001!
        '
        'Label24
        '
        Me.Label24.Height = 0.1666667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 2.689!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Provider Phone:"
        Me.Label24.Top = 1.049!
        Me.Label24.Width = 0.749!
        '
        'Label25
        '
        Me.Label25.Height = 0.1666666!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.689!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Vendor #:"
        Me.Label25.Top = 0.882!
        Me.Label25.Width = 0.52!
        '
        'Label26
        '
        Me.Label26.Height = 0.1666667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 2.682!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Payment Clerk:"
        Me.Label26.Top = 0.1710001!
        Me.Label26.Width = 0.749!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 5.222!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Child Name:"
        Me.Label27.Top = 0.764!
        Me.Label27.Width = 0.6870002!
        '
        'Label28
        '
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.222!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Parent Name:"
        Me.Label28.Top = 0.5460001!
        Me.Label28.Width = 0.687!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 5.222!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Child DOB:"
        Me.Label29.Top = 0.923!
        Me.Label29.Width = 0.6870003!
        '
        'Label30
        '
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 5.222!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Program Code :"
        Me.Label30.Top = 0.3790001!
        Me.Label30.Width = 0.8120005!
        '
        'Label31
        '
        Me.Label31.Height = 0.1666667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 6.732001!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Age:"
        Me.Label31.Top = 0.924!
        Me.Label31.Width = 0.2759991!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "ChildAgeExtended"
        Me.TextBox17.Height = 0.1676667!
        Me.TextBox17.Left = 7.008001!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "Age"
        Me.TextBox17.Top = 0.923!
        Me.TextBox17.Width = 1.053001!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ChildName"
        Me.TextBox3.Height = 0.1676667!
        Me.TextBox3.Left = 5.909!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = "M/d/yyyy"
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "ChildFirstName"
        Me.TextBox3.Top = 0.762!
        Me.TextBox3.Width = 1.646!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "SpecialistName"
        Me.TextBox5.Height = 0.1676666!
        Me.TextBox5.Left = 3.438!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = "M/d/yyyy"
        Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "SpecialistFirstName"
        Me.TextBox5.Top = 0.335!
        Me.TextBox5.Width = 1.76!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "ProgramCode"
        Me.TextBox6.Height = 0.1676667!
        Me.TextBox6.Left = 5.971!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "ProgramCode"
        Me.TextBox6.Top = 0.3790001!
        Me.TextBox6.Width = 1.149!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "FamilyName"
        Me.TextBox8.Height = 0.215!
        Me.TextBox8.Left = 5.909001!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = ""
        Me.TextBox8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "FamilyFirstName"
        Me.TextBox8.Top = 0.547!
        Me.TextBox8.Width = 1.646!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "Phone"
        Me.TextBox19.Height = 0.1676667!
        Me.TextBox19.Left = 3.438!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "Phone"
        Me.TextBox19.Top = 1.048!
        Me.TextBox19.Width = 1.461!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "ProviderAddress"
        Me.TextBox9.Height = 0.1676666!
        Me.TextBox9.Left = 0.665!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = ""
        Me.TextBox9.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "ProviderAddress"
        Me.TextBox9.Top = 2.159!
        Me.TextBox9.Width = 2.003!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "ProviderName"
        Me.TextBox10.Height = 0.1676666!
        Me.TextBox10.Left = 0.665!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = ""
        Me.TextBox10.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "ProviderName"
        Me.TextBox10.Top = 1.992!
        Me.TextBox10.Width = 2.017!
        '
        'Text574
        '
        Me.Text574.DataField = "ProviderCityStateZip"
        Me.Text574.Height = 0.1458333!
        Me.Text574.Left = 0.6650003!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text574.Tag = ""
        Me.Text574.Text = "=FixCityStateZip([AgencyCity],[AgencyState],[AgencyZipCode])"
        Me.Text574.Top = 2.327!
        Me.Text574.Width = 2.017!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "Period"
        Me.TextBox12.Height = 0.1676667!
        Me.TextBox12.Left = 3.113!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = "M/d/yyyy"
        Me.TextBox12.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "Period"
        Me.TextBox12.Top = 0.715!
        Me.TextBox12.Width = 1.786!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "ProviderSpecialist"
        Me.TextBox15.Height = 0.132!
        Me.TextBox15.Left = 3.431!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = "M/d/yyyy"
        Me.TextBox15.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "ProviderSpecialist"
        Me.TextBox15.Top = 0.1710001!
        Me.TextBox15.Width = 1.767!
        '
        'Label32
        '
        Me.Label32.Height = 0.1249999!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 5.222!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "CID:"
        Me.Label32.Top = 1.091!
        Me.Label32.Width = 0.6869998!
        '
        'Label33
        '
        Me.Label33.Height = 0.1680001!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 5.222!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "FID:"
        Me.Label33.Top = 1.216!
        Me.Label33.Width = 0.6869998!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ChildID"
        Me.TextBox2.Height = 0.1259999!
        Me.TextBox2.Left = 5.909001!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ChildID"
        Me.TextBox2.Top = 1.09!
        Me.TextBox2.Width = 0.8230003!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "FamilyID"
        Me.TextBox4.Height = 0.1680001!
        Me.TextBox4.Left = 5.909001!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "FamilyID"
        Me.TextBox4.Top = 1.216!
        Me.TextBox4.Width = 0.823!
        '
        'Label34
        '
        Me.Label34.Height = 0.1680001!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 2.689!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label34.Tag = ""
        Me.Label34.Text = "PID:"
        Me.Label34.Top = 1.216!
        Me.Label34.Width = 0.256!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "ProviderID"
        Me.TextBox7.Height = 0.1680001!
        Me.TextBox7.Left = 2.945!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "ProviderID"
        Me.TextBox7.Top = 1.216!
        Me.TextBox7.Width = 0.823!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "ProviderType"
        Me.TextBox11.Height = 0.201!
        Me.TextBox11.Left = 3.204!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = "M/d/yyyy"
        Me.TextBox11.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "ProviderType"
        Me.TextBox11.Top = 0.514!
        Me.TextBox11.Width = 1.994!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "ProviderAPID"
        Me.TextBox16.Height = 0.165!
        Me.TextBox16.Left = 3.211!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = ""
        Me.TextBox16.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "ProviderAPID"
        Me.TextBox16.Top = 0.883!
        Me.TextBox16.Width = 1.688!
        '
        'Box507
        '
        Me.Box507.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Height = 0.608!
        Me.Box507.Left = 0.004999998!
        Me.Box507.Name = "Box507"
        Me.Box507.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box507.Tag = ""
        Me.Box507.Top = 2.473!
        Me.Box507.Width = 8.0!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.762!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.Left = 0.0!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.PictureAlignment = GrapeCity.ActiveReports.SectionReportModel.PictureAlignment.TopLeft
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.0!
        Me.LogoImage.Width = 2.379!
        '
        'TimeSheetIDFooter
        '
        Me.TimeSheetIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label52, Me.Text575, Me.Label42, Me.Label54, Me.Label73, Me.Label72, Me.Label71, Me.Label62, Me.Label56, Me.Label55, Me.Label68, Me.Label67, Me.Label66, Me.Label65, Me.Label64, Me.Label63, Me.Label61, Me.Label60, Me.Label59, Me.Label58, Me.Label57, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.Label50, Me.Label51, Me.Line11, Me.Line12, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Label69, Me.Label70, Me.Label74, Me.Line14, Me.Line13, Me.Shape3, Me.TextBox18, Me.Text573, Me.Shape2})
        Me.TimeSheetIDFooter.Height = 10.32175!
        Me.TimeSheetIDFooter.KeepTogether = True
        Me.TimeSheetIDFooter.Name = "TimeSheetIDFooter"
        '
        'Label52
        '
        Me.Label52.DataField = "AgencyName"
        Me.Label52.Height = 0.3529994!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 2.171!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: center; text-decoration: none; ddo-char-set: 1"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Belvolin County Office of Education" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child & Family Services" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label52.Top = 9.438001!
        Me.Label52.Width = 2.928!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyPhoneFormatted"
        Me.Text575.Height = 0.1660007!
        Me.Text575.Left = 2.155!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Text575.Tag = ""
        Me.Text575.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.Text575.Top = 10.104!
        Me.Text575.Width = 2.928!
        '
        'Label42
        '
        Me.Label42.Height = 0.9899994!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.089!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label42.Tag = ""
        Me.Label42.Text = resources.GetString("Label42.Text")
        Me.Label42.Top = 5.170001!
        Me.Label42.Width = 7.619!
        '
        'Label54
        '
        Me.Label54.Height = 0.166!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 3.796!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: center; ddo-char-set: 1"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Reason for Absence"
        Me.Label54.Top = 3.217!
        Me.Label54.Width = 1.661!
        '
        'Label73
        '
        Me.Label73.Height = 0.135!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 3.796!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Child Visiting a Relative"
        Me.Label73.Top = 4.142!
        Me.Label73.Width = 1.661!
        '
        'Label72
        '
        Me.Label72.Height = 0.135!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 3.803!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label72.Tag = ""
        Me.Label72.Text = "Court Order Visitation"
        Me.Label72.Top = 3.965!
        Me.Label72.Width = 1.661!
        '
        'Label71
        '
        Me.Label71.Height = 0.135!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 3.796!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Provider Non-Operational Day"
        Me.Label71.Top = 3.768!
        Me.Label71.Width = 1.661!
        '
        'Label62
        '
        Me.Label62.Height = 0.135!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 1.105!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label62.Tag = ""
        Me.Label62.Text = "6"
        Me.Label62.Top = 4.338!
        Me.Label62.Width = 0.351!
        '
        'Label56
        '
        Me.Label56.Height = 0.1660001!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 1.105!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: center; ddo-char-set: 1"
        Me.Label56.Tag = ""
        Me.Label56.Text = "Day"
        Me.Label56.Top = 3.217!
        Me.Label56.Width = 0.353!
        '
        'Label55
        '
        Me.Label55.Height = 0.166!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 1.617!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: center; ddo-char-set: 1"
        Me.Label55.Tag = ""
        Me.Label55.Text = "Parents/Guardians Full Signature"
        Me.Label55.Top = 3.217!
        Me.Label55.Width = 1.914!
        '
        'Label68
        '
        Me.Label68.Height = 0.135!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 1.61!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label68.Tag = ""
        Me.Label68.Text = "Jane Doe"
        Me.Label68.Top = 4.338!
        Me.Label68.Width = 1.921!
        '
        'Label67
        '
        Me.Label67.Height = 0.135!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 1.61!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Jane Doe"
        Me.Label67.Top = 4.142!
        Me.Label67.Width = 1.921!
        '
        'Label66
        '
        Me.Label66.Height = 0.135!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 1.617!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label66.Tag = ""
        Me.Label66.Text = "Jane Doe"
        Me.Label66.Top = 3.965!
        Me.Label66.Width = 1.921!
        '
        'Label65
        '
        Me.Label65.Height = 0.135!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 1.61!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label65.Tag = ""
        Me.Label65.Text = "Jane Doe"
        Me.Label65.Top = 3.768!
        Me.Label65.Width = 1.921!
        '
        'Label64
        '
        Me.Label64.Height = 0.135!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 1.61!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label64.Tag = ""
        Me.Label64.Text = "Jane Doe"
        Me.Label64.Top = 3.57!
        Me.Label64.Width = 1.921!
        '
        'Label63
        '
        Me.Label63.Height = 0.135!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 1.61!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Jane Doe"
        Me.Label63.Top = 3.404!
        Me.Label63.Width = 1.921!
        '
        'Label61
        '
        Me.Label61.Height = 0.135!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 1.105!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label61.Tag = ""
        Me.Label61.Text = "5"
        Me.Label61.Top = 4.142!
        Me.Label61.Width = 0.351!
        '
        'Label60
        '
        Me.Label60.Height = 0.135!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 1.107!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = "4"
        Me.Label60.Top = 3.965!
        Me.Label60.Width = 0.3510001!
        '
        'Label59
        '
        Me.Label59.Height = 0.135!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 1.105!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label59.Tag = ""
        Me.Label59.Text = "3"
        Me.Label59.Top = 3.768!
        Me.Label59.Width = 0.351!
        '
        'Label58
        '
        Me.Label58.Height = 0.135!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 1.105!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label58.Tag = ""
        Me.Label58.Text = "2"
        Me.Label58.Top = 3.57!
        Me.Label58.Width = 0.351!
        '
        'Label57
        '
        Me.Label57.Height = 0.1350003!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 1.107!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label57.Tag = ""
        Me.Label57.Text = "1"
        Me.Label57.Top = 3.404!
        Me.Label57.Width = 0.351!
        '
        'Label35
        '
        Me.Label35.Height = 0.239!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 2.155293!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: center; text-decoration: underline; ddo-char-set: 1"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Attendance Claim Instructions"
        Me.Label35.Top = 0.0!
        Me.Label35.Width = 3.698!
        '
        'Label36
        '
        Me.Label36.Height = 0.239!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.089!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; t" &
    "ext-align: left; text-decoration: underline; ddo-char-set: 1"
        Me.Label36.Tag = ""
        Me.Label36.Text = "PARENT GUARDIAN INFORMATION"
        Me.Label36.Top = 0.311!
        Me.Label36.Width = 3.503!
        '
        'Label37
        '
        Me.Label37.Height = 1.4325!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.119!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label37.Tag = ""
        Me.Label37.Text = resources.GetString("Label37.Text")
        Me.Label37.Top = 0.55!
        Me.Label37.Width = 7.619!
        '
        'Label38
        '
        Me.Label38.Height = 0.1980001!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.119!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "(FULL SIGNATURE ONLY)."
        Me.Label38.Top = 1.982!
        Me.Label38.Width = 2.49!
        '
        'Label39
        '
        Me.Label39.Height = 1.037!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.119!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label39.Tag = ""
        Me.Label39.Text = resources.GetString("Label39.Text")
        Me.Label39.Top = 2.18!
        Me.Label39.Width = 7.734!
        '
        'Label40
        '
        Me.Label40.Height = 0.239!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.119!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold;" &
    " text-align: left; text-decoration: none; ddo-char-set: 0"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Absences not conforming to this requirement will be deemed as unexcused absences." &
    ""
        Me.Label40.Top = 4.65!
        Me.Label40.Width = 7.43!
        '
        'Label41
        '
        Me.Label41.Height = 0.239!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.089!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold;" &
    " text-align: left; text-decoration: underline; ddo-char-set: 0"
        Me.Label41.Tag = ""
        Me.Label41.Text = "PROVIDER INFORMATION"
        Me.Label41.Top = 4.931!
        Me.Label41.Width = 2.42!
        '
        'Label43
        '
        Me.Label43.Height = 0.239!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.042!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold;" &
    " text-align: left; text-decoration: underline; ddo-char-set: 0"
        Me.Label43.Tag = ""
        Me.Label43.Text = "REIMBURSEMENT PROCESS"
        Me.Label43.Top = 6.233!
        Me.Label43.Width = 2.42!
        '
        'Label44
        '
        Me.Label44.Height = 1.655999!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.042!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label44.Tag = ""
        Me.Label44.Text = resources.GetString("Label44.Text")
        Me.Label44.Top = 6.472002!
        Me.Label44.Width = 7.619!
        '
        'Label45
        '
        Me.Label45.Height = 0.239!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 4.85!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold;" &
    " text-align: left; text-decoration: none; ddo-char-set: 0"
        Me.Label45.Tag = ""
        Me.Label45.Text = "30 days"
        Me.Label45.Top = 7.733!
        Me.Label45.Width = 0.4780004!
        '
        'Label46
        '
        Me.Label46.Height = 0.4990003!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.042!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label46.Tag = ""
        Me.Label46.Text = resources.GetString("Label46.Text")
        Me.Label46.Top = 8.201!
        Me.Label46.Width = 7.619!
        '
        'Label47
        '
        Me.Label47.Height = 0.239!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.606!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label47.Tag = ""
        Me.Label47.Text = "(full signature)"
        Me.Label47.Top = 8.201!
        Me.Label47.Width = 0.9539999!
        '
        'Label48
        '
        Me.Label48.Height = 0.239!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.449!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; " &
    "text-align: left; text-decoration: none; ddo-char-set: 1"
        Me.Label48.Tag = ""
        Me.Label48.Text = "will be unable to provide reimbursement"
        Me.Label48.Top = 8.352!
        Me.Label48.Width = 2.479!
        '
        'Label49
        '
        Me.Label49.Height = 0.3740003!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.042!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-style: italic" &
    "; font-weight: bold; text-align: left; text-decoration: none; ddo-char-set: 0"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Please do not call regarding your reimbursement until after the last working day o" &
    "f the month, as high volumes of provider and parent/guardian calls delay the rei" &
    "mbursement process."
        Me.Label49.Top = 8.700001!
        Me.Label49.Width = 7.619!
        '
        'Label50
        '
        Me.Label50.Height = 0.2499979!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.019!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label50.Tag = ""
        Me.Label50.Text = "If you have any questions regarding the attendance claim, contact a Family Eligibi" &
    "lity Specialist or Data Technician at    (555) 010-0100."
        Me.Label50.Top = 9.138!
        Me.Label50.Width = 7.619!
        '
        'Label51
        '
        Me.Label51.Height = 0.239!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.042!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: bold;" &
    " text-align: left; text-decoration: underline; ddo-char-set: 0"
        Me.Label51.Tag = ""
        Me.Label51.Text = "RETURN TO:"
        Me.Label51.Top = 9.438001!
        Me.Label51.Width = 1.006!
        '
        'Line11
        '
        Me.Line11.Height = 1.33!
        Me.Line11.Left = 1.553!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 3.175!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 1.553!
        Me.Line11.X2 = 1.553!
        Me.Line11.Y1 = 3.175!
        Me.Line11.Y2 = 4.505!
        '
        'Line12
        '
        Me.Line12.Height = 1.33!
        Me.Line12.Left = 3.719!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 3.175!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 3.719!
        Me.Line12.X2 = 3.719!
        Me.Line12.Y1 = 3.175!
        Me.Line12.Y2 = 4.505!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 0.997!
        Me.Line15.LineWeight = 0.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 3.755!
        Me.Line15.Width = 4.563!
        Me.Line15.X1 = 0.997!
        Me.Line15.X2 = 5.56!
        Me.Line15.Y1 = 3.755!
        Me.Line15.Y2 = 3.755!
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.997!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 3.935!
        Me.Line16.Width = 4.563!
        Me.Line16.X1 = 0.997!
        Me.Line16.X2 = 5.56!
        Me.Line16.Y1 = 3.935!
        Me.Line16.Y2 = 3.935!
        '
        'Line17
        '
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 0.997!
        Me.Line17.LineWeight = 0.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 4.127!
        Me.Line17.Width = 4.563!
        Me.Line17.X1 = 0.997!
        Me.Line17.X2 = 5.56!
        Me.Line17.Y1 = 4.127!
        Me.Line17.Y2 = 4.127!
        '
        'Line18
        '
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 0.997!
        Me.Line18.LineWeight = 0.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 4.317!
        Me.Line18.Width = 4.563!
        Me.Line18.X1 = 0.997!
        Me.Line18.X2 = 5.56!
        Me.Line18.Y1 = 4.317!
        Me.Line18.Y2 = 4.317!
        '
        'Label69
        '
        Me.Label69.Height = 0.135!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 3.796!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label69.Tag = ""
        Me.Label69.Text = "Sick"
        Me.Label69.Top = 3.404!
        Me.Label69.Width = 1.661!
        '
        'Label70
        '
        Me.Label70.Height = 0.135!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 3.796!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label70.Tag = ""
        Me.Label70.Text = "Left early (Doctor’s Appt)"
        Me.Label70.Top = 3.57!
        Me.Label70.Width = 1.661!
        '
        'Label74
        '
        Me.Label74.Height = 0.135!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 3.796!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label74.Tag = ""
        Me.Label74.Text = "Family Emergency"
        Me.Label74.Top = 4.338!
        Me.Label74.Width = 1.661!
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 0.997!
        Me.Line14.LineWeight = 0.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 3.56!
        Me.Line14.Width = 4.563!
        Me.Line14.X1 = 0.997!
        Me.Line14.X2 = 5.56!
        Me.Line14.Y1 = 3.56!
        Me.Line14.Y2 = 3.56!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 0.997!
        Me.Line13.LineWeight = 0.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 3.383!
        Me.Line13.Width = 4.563!
        Me.Line13.X1 = 0.997!
        Me.Line13.X2 = 5.56!
        Me.Line13.Y1 = 3.383!
        Me.Line13.Y2 = 3.383!
        '
        'Shape3
        '
        Me.Shape3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Height = 1.33!
        Me.Shape3.Left = 0.997!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Tag = ""
        Me.Shape3.Top = 3.175!
        Me.Shape3.Width = 4.563!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "AgencyCityStateZip"
        Me.TextBox18.Height = 0.1670001!
        Me.TextBox18.Left = 2.155!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "=FixCityStateZip([AgencyCity],[AgencyState],[AgencyZipCode])"
        Me.TextBox18.Top = 9.937!
        Me.TextBox18.Width = 2.928!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.1770003!
        Me.Text573.Left = 2.176!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 9.76!
        Me.Text573.Width = 2.928!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.863!
        Me.Shape2.Left = 2.171!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 9.438001!
        Me.Shape2.Width = 2.907!
        '
        'Label11
        '
        Me.Label11.Height = 0.1669999!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 1.308!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "# Hrs/Days/Wks/Monthly Charges"
        Me.Label11.Top = 0.309!
        Me.Label11.Width = 1.573!
        '
        'Label10
        '
        Me.Label10.Height = 0.1669999!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.399!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Rate Charging"
        Me.Label10.Top = 0.309!
        Me.Label10.Width = 0.698!
        '
        'Label541
        '
        Me.Label541.Height = 0.1750001!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 4.162!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Provider's Full Signature"
        Me.Label541.Top = 1.057!
        Me.Label541.Width = 1.427!
        '
        'Label539
        '
        Me.Label539.Height = 0.1670001!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 4.148!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label539.Tag = ""
        Me.Label539.Text = "Parent's/Guardian's Full Signature"
        Me.Label539.Top = 0.677!
        Me.Label539.Width = 1.761!
        '
        'Label536
        '
        Me.Label536.Height = 0.531!
        Me.Label536.HyperLink = Nothing
        Me.Label536.Left = 4.057!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label536.Tag = ""
        Me.Label536.Text = resources.GetString("Label536.Text")
        Me.Label536.Top = 0.0!
        Me.Label536.Width = 3.847!
        '
        'Line537
        '
        Me.Line537.Height = 0.0!
        Me.Line537.Left = 4.12!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 0.6760001!
        Me.Line537.Width = 3.679999!
        Me.Line537.X1 = 4.12!
        Me.Line537.X2 = 7.799999!
        Me.Line537.Y1 = 0.6760001!
        Me.Line537.Y2 = 0.6760001!
        '
        'Line538
        '
        Me.Line538.Height = 0.0!
        Me.Line538.Left = 4.162!
        Me.Line538.LineWeight = 0.0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 1.049!
        Me.Line538.Width = 3.68!
        Me.Line538.X1 = 4.162!
        Me.Line538.X2 = 7.842!
        Me.Line538.Y1 = 1.049!
        Me.Line538.Y2 = 1.049!
        '
        'Label4
        '
        Me.Label4.Height = 0.174!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.04700001!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "This section must be completed by the provider. My charges for these services are:"
        Me.Label4.Top = 1.862645E-09!
        Me.Label4.Width = 4.054!
        '
        'Label7
        '
        Me.Label7.Height = 0.125!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.2219999!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "$"
        Me.Label7.Top = 0.2239999!
        Me.Label7.Width = 0.125!
        '
        'Line2
        '
        Me.Line2.Height = 8.940697E-08!
        Me.Line2.Left = 0.3729999!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.3089999!
        Me.Line2.Width = 0.7620001!
        Me.Line2.X1 = 0.3729999!
        Me.Line2.X2 = 1.135!
        Me.Line2.Y1 = 0.309!
        Me.Line2.Y2 = 0.3089999!
        '
        'Label8
        '
        Me.Label8.Height = 0.125!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.135!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "X"
        Me.Label8.Top = 0.2239999!
        Me.Label8.Width = 0.125!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.26!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.309!
        Me.Line3.Width = 1.665!
        Me.Line3.X1 = 1.26!
        Me.Line3.X2 = 2.925!
        Me.Line3.Y1 = 0.309!
        Me.Line3.Y2 = 0.309!
        '
        'Label9
        '
        Me.Label9.Height = 0.125!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.951!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "= $"
        Me.Label9.Top = 0.2239999!
        Me.Label9.Width = 0.214!
        '
        'Line4
        '
        Me.Line4.Height = 8.940697E-08!
        Me.Line4.Left = 3.165!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.3089999!
        Me.Line4.Width = 0.7620001!
        Me.Line4.X1 = 3.165!
        Me.Line4.X2 = 3.927!
        Me.Line4.Y1 = 0.309!
        Me.Line4.Y2 = 0.3089999!
        '
        'Label12
        '
        Me.Label12.Height = 0.16!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 1.308!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "# Hrs/Days/Wks/Monthly Charges"
        Me.Label12.Top = 0.6340001!
        Me.Label12.Width = 1.835!
        '
        'Label13
        '
        Me.Label13.Height = 0.16!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.3989999!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Rate Charging"
        Me.Label13.Top = 0.6340001!
        Me.Label13.Width = 0.6720002!
        '
        'Label14
        '
        Me.Label14.Height = 0.125!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.2219999!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "$"
        Me.Label14.Top = 0.549!
        Me.Label14.Width = 0.125!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.3729999!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.6340001!
        Me.Line5.Width = 0.7360001!
        Me.Line5.X1 = 0.3729999!
        Me.Line5.X2 = 1.109!
        Me.Line5.Y1 = 0.6340001!
        Me.Line5.Y2 = 0.6340001!
        '
        'Label15
        '
        Me.Label15.Height = 0.125!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.109!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label15.Tag = ""
        Me.Label15.Text = "X"
        Me.Label15.Top = 0.549!
        Me.Label15.Width = 0.125!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 1.234!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.6340001!
        Me.Line6.Width = 1.691!
        Me.Line6.X1 = 1.234!
        Me.Line6.X2 = 2.925!
        Me.Line6.Y1 = 0.6340001!
        Me.Line6.Y2 = 0.6340001!
        '
        'Label16
        '
        Me.Label16.Height = 0.125!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 2.951!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "= $"
        Me.Label16.Top = 0.549!
        Me.Label16.Width = 0.214!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 3.165!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.6340001!
        Me.Line7.Width = 0.7620001!
        Me.Line7.X1 = 3.165!
        Me.Line7.X2 = 3.927!
        Me.Line7.Y1 = 0.6340001!
        Me.Line7.Y2 = 0.6340001!
        '
        'Label17
        '
        Me.Label17.Height = 0.1700001!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 1.308!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Additional Charges"
        Me.Label17.Top = 0.8789998!
        Me.Label17.Width = 1.595!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 1.212!
        Me.Line8.LineWeight = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.8789998!
        Me.Line8.Width = 1.691!
        Me.Line8.X1 = 1.212!
        Me.Line8.X2 = 2.903!
        Me.Line8.Y1 = 0.8789998!
        Me.Line8.Y2 = 0.8789998!
        '
        'Label18
        '
        Me.Label18.Height = 0.125!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 2.951!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "= $"
        Me.Label18.Top = 0.7939999!
        Me.Label18.Width = 0.214!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 3.165!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.8789998!
        Me.Line9.Width = 0.762001!
        Me.Line9.X1 = 3.165!
        Me.Line9.X2 = 3.927001!
        Me.Line9.Y1 = 0.8789998!
        Me.Line9.Y2 = 0.8789998!
        '
        'Label19
        '
        Me.Label19.Height = 0.125!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.155!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Total Amount Due"
        Me.Label19.Top = 1.049!
        Me.Label19.Width = 0.697!
        '
        'Label20
        '
        Me.Label20.Height = 0.125!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.951!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "= $"
        Me.Label20.Top = 1.049!
        Me.Label20.Width = 0.214!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 3.165!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 1.134!
        Me.Line10.Width = 0.7620001!
        Me.Line10.X1 = 3.165!
        Me.Line10.X2 = 3.927!
        Me.Line10.Y1 = 1.134!
        Me.Line10.Y2 = 1.134!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 1.301!
        Me.Shape1.Left = 0.01900005!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.0!
        Me.Shape1.Width = 4.028!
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
        'ProgramDisplayHeader
        '
        Me.ProgramDisplayHeader.DataField = "ProgramDisplay"
        Me.ProgramDisplayHeader.Height = 0.0!
        Me.ProgramDisplayHeader.Name = "ProgramDisplayHeader"
        '
        'ProgramDisplayFooter
        '
        Me.ProgramDisplayFooter.Height = 0.0!
        Me.ProgramDisplayFooter.Name = "ProgramDisplayFooter"
        '
        'ScheduleYearHeader
        '
        Me.ScheduleYearHeader.DataField = "ScheduleYear"
        Me.ScheduleYearHeader.Height = 0.0!
        Me.ScheduleYearHeader.Name = "ScheduleYearHeader"
        '
        'ScheduleYearFooter
        '
        Me.ScheduleYearFooter.Height = 0.0!
        Me.ScheduleYearFooter.Name = "ScheduleYearFooter"
        '
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 0.0!
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        '
        'ScheduleMonthFooter
        '
        Me.ScheduleMonthFooter.Height = 0.0!
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        '
        'Page2_Header
        '
        Me.Page2_Header.Height = 0.0!
        Me.Page2_Header.Name = "Page2_Header"
        '
        'Page2_Footer
        '
        Me.Page2_Footer.Height = 0.0!
        Me.Page2_Footer.Name = "Page2_Footer"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label75, Me.Label76, Me.Label11, Me.Label10, Me.Label541, Me.Label539, Me.Label536, Me.Line537, Me.Line538, Me.Label4, Me.Label7, Me.Line2, Me.Label8, Me.Line3, Me.Label9, Me.Line4, Me.Label12, Me.Label13, Me.Label14, Me.Line5, Me.Label15, Me.Line6, Me.Label16, Me.Line7, Me.Label17, Me.Line8, Me.Label18, Me.Line9, Me.Label19, Me.Label20, Me.Line10, Me.Shape1})
        Me.GroupFooter1.Height = 1.290666!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label75
        '
        Me.Label75.Height = 0.1669999!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 6.85!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label75.Tag = ""
        Me.Label75.Text = "Date"
        Me.Label75.Top = 0.677!
        Me.Label75.Width = 0.4060001!
        '
        'Label76
        '
        Me.Label76.Height = 0.1669999!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 6.85!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label76.Tag = ""
        Me.Label76.Text = "Date"
        Me.Label76.Top = 1.049!
        Me.Label76.Width = 0.4060001!
        '
        'AttendanceSheetReport_ZalveVex
        '
        Me.PageSettings.Margins.Bottom = 0.15!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.15!
        Me.PageSettings.Margins.Top = 0.15!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.013333!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Page2_Header)
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramDisplayHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthHeader)
        Me.Sections.Add(Me.TimeSheetIDHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.TimeSheetIDFooter)
        Me.Sections.Add(Me.ScheduleMonthFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.ProgramDisplayFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.Sections.Add(Me.Page2_Footer)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDayOfWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label526, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label593, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label525, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label517, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeSheetID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
