Partial Public Class AttendanceSheetReport_GARBEMEX_DORROVO
    Inherits GrapeCity.ActiveReports.SectionReport
    'NOTE: The following procedure is required by the Visual Studio Designer
    'It can be modified using the Visual Studio Designer.  Only modifications
    'that use the Visual Studio Designer are compatible with this form.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_GARBEMEX_DORROVO))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text697 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayOfMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1_29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1_30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1_31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtCalendarDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line414 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line415 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line417 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line419 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line420 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line422 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line629 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line630 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line631 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line632 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box325 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line386 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape6 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape7 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label638 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label639 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label640 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label641 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line642 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line643 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line644 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line645 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line646 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line647 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line648 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line649 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label650 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label651 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label652 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label653 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label654 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label658 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label659 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label660 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line661 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line662 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line663 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line664 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Specialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Box665 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ProviderID = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box479 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label469 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label468 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label466 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label464 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label470 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text456 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box478 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text461 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text454 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text459 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text452 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text457 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text450 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label496 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line501 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line502 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line503 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line504 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line505 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line506 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line34 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line38 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line39 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line40 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line41 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line35 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line46 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line47 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line49 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line498 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TimeSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Text697, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label639, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label640, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label641, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label651, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label652, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label653, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Specialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text456, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text450, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text697, Me.txtDayOfMonth, Me.Line1_29, Me.Line1_30, Me.Line1_31, Me.txtCalendarDate, Me.txtHasService, Me.Line414, Me.Line415, Me.Line417, Me.Line419, Me.Line420, Me.Line422, Me.Line629, Me.Line630, Me.Line631, Me.Line632, Me.Box325})
        Me.Detail.Height = 0.1674167!
        Me.Detail.Name = "Detail"
        '
        'Text697
        '
        Me.Text697.DataField = "DayOfMonthName"
        Me.Text697.Height = 0.1666667!
        Me.Text697.Left = 0.008!
        Me.Text697.Name = "Text697"
        Me.Text697.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Text697.Tag = ""
        Me.Text697.Text = "DayOfMonthName"
        Me.Text697.Top = 3.72529E-09!
        Me.Text697.Width = 0.41!
        '
        'txtDayOfMonth
        '
        Me.txtDayOfMonth.DataField = "DayOfMonth"
        Me.txtDayOfMonth.Height = 0.1666667!
        Me.txtDayOfMonth.Left = 0.477!
        Me.txtDayOfMonth.Name = "txtDayOfMonth"
        Me.txtDayOfMonth.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtDayOfMonth.Tag = ""
        Me.txtDayOfMonth.Text = "DayOfMonth"
        Me.txtDayOfMonth.Top = 1.862645E-09!
        Me.txtDayOfMonth.Width = 0.262!
        '
        'Line1_29
        '
        Me.Line1_29.Height = 0.1740003!
        Me.Line1_29.Left = 0!
        Me.Line1_29.LineWeight = 1.0!
        Me.Line1_29.Name = "Line1_29"
        Me.Line1_29.Tag = ""
        Me.Line1_29.Top = 5.6!
        Me.Line1_29.Visible = False
        Me.Line1_29.Width = 0!
        Me.Line1_29.X1 = 0!
        Me.Line1_29.X2 = 0!
        Me.Line1_29.Y1 = 5.6!
        Me.Line1_29.Y2 = 5.774!
        '
        'Line1_30
        '
        Me.Line1_30.Height = 0.197!
        Me.Line1_30.Left = 0!
        Me.Line1_30.LineWeight = 1.0!
        Me.Line1_30.Name = "Line1_30"
        Me.Line1_30.Tag = ""
        Me.Line1_30.Top = 5.774!
        Me.Line1_30.Visible = False
        Me.Line1_30.Width = 0!
        Me.Line1_30.X1 = 0!
        Me.Line1_30.X2 = 0!
        Me.Line1_30.Y1 = 5.774!
        Me.Line1_30.Y2 = 5.971!
        '
        'Line1_31
        '
        Me.Line1_31.Height = 0.1669998!
        Me.Line1_31.Left = 0!
        Me.Line1_31.LineWeight = 1.0!
        Me.Line1_31.Name = "Line1_31"
        Me.Line1_31.Tag = ""
        Me.Line1_31.Top = 5.966!
        Me.Line1_31.Visible = False
        Me.Line1_31.Width = 0!
        Me.Line1_31.X1 = 0!
        Me.Line1_31.X2 = 0!
        Me.Line1_31.Y1 = 5.966!
        Me.Line1_31.Y2 = 6.133!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "StartDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 0.8240001!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 1.862645E-09!
        Me.txtCalendarDate.Visible = False
        Me.txtCalendarDate.Width = 0.3120002!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 1.657!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 1.862645E-09!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 0.436!
        '
        'Line414
        '
        Me.Line414.Height = 0.1666667!
        Me.Line414.Left = 0.435!
        Me.Line414.LineWeight = 0.0!
        Me.Line414.Name = "Line414"
        Me.Line414.Tag = ""
        Me.Line414.Top = 0!
        Me.Line414.Width = 0!
        Me.Line414.X1 = 0.435!
        Me.Line414.X2 = 0.435!
        Me.Line414.Y1 = 0!
        Me.Line414.Y2 = 0.1666667!
        '
        'Line415
        '
        Me.Line415.Height = 0.1666667!
        Me.Line415.Left = 0.739!
        Me.Line415.LineWeight = 0.0!
        Me.Line415.Name = "Line415"
        Me.Line415.Tag = ""
        Me.Line415.Top = 0!
        Me.Line415.Width = 0!
        Me.Line415.X1 = 0.739!
        Me.Line415.X2 = 0.739!
        Me.Line415.Y1 = 0!
        Me.Line415.Y2 = 0.1666667!
        '
        'Line417
        '
        Me.Line417.Height = 0.1666667!
        Me.Line417.Left = 1.277!
        Me.Line417.LineWeight = 0.0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 1.862645E-09!
        Me.Line417.Width = 0!
        Me.Line417.X1 = 1.277!
        Me.Line417.X2 = 1.277!
        Me.Line417.Y1 = 1.862645E-09!
        Me.Line417.Y2 = 0.1666667!
        '
        'Line419
        '
        Me.Line419.Height = 0.1666667!
        Me.Line419.Left = 3.487!
        Me.Line419.LineWeight = 0.0!
        Me.Line419.Name = "Line419"
        Me.Line419.Tag = ""
        Me.Line419.Top = 0.011!
        Me.Line419.Width = 0!
        Me.Line419.X1 = 3.487!
        Me.Line419.X2 = 3.487!
        Me.Line419.Y1 = 0.011!
        Me.Line419.Y2 = 0.1776667!
        '
        'Line420
        '
        Me.Line420.Height = 0.1666667!
        Me.Line420.Left = 3.98!
        Me.Line420.LineWeight = 0.0!
        Me.Line420.Name = "Line420"
        Me.Line420.Tag = ""
        Me.Line420.Top = 1.862645E-09!
        Me.Line420.Width = 0!
        Me.Line420.X1 = 3.98!
        Me.Line420.X2 = 3.98!
        Me.Line420.Y1 = 1.862645E-09!
        Me.Line420.Y2 = 0.1666667!
        '
        'Line422
        '
        Me.Line422.Height = 0.1666667!
        Me.Line422.Left = 7.26!
        Me.Line422.LineWeight = 0.0!
        Me.Line422.Name = "Line422"
        Me.Line422.Tag = ""
        Me.Line422.Top = 1.862645E-09!
        Me.Line422.Width = 0!
        Me.Line422.X1 = 7.26!
        Me.Line422.X2 = 7.26!
        Me.Line422.Y1 = 1.862645E-09!
        Me.Line422.Y2 = 0.1666667!
        '
        'Line629
        '
        Me.Line629.Height = 0.1666667!
        Me.Line629.Left = 4.584!
        Me.Line629.LineWeight = 0.0!
        Me.Line629.Name = "Line629"
        Me.Line629.Tag = ""
        Me.Line629.Top = 1.862645E-09!
        Me.Line629.Width = 0!
        Me.Line629.X1 = 4.584!
        Me.Line629.X2 = 4.584!
        Me.Line629.Y1 = 1.862645E-09!
        Me.Line629.Y2 = 0.1666667!
        '
        'Line630
        '
        Me.Line630.Height = 0.1666667!
        Me.Line630.Left = 2.894!
        Me.Line630.LineWeight = 0.0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 1.862645E-09!
        Me.Line630.Width = 0!
        Me.Line630.X1 = 2.894!
        Me.Line630.X2 = 2.894!
        Me.Line630.Y1 = 1.862645E-09!
        Me.Line630.Y2 = 0.1666667!
        '
        'Line631
        '
        Me.Line631.Height = 0.1666667!
        Me.Line631.Left = 5.124!
        Me.Line631.LineWeight = 0.0!
        Me.Line631.Name = "Line631"
        Me.Line631.Tag = ""
        Me.Line631.Top = 1.862645E-09!
        Me.Line631.Width = 0!
        Me.Line631.X1 = 5.124!
        Me.Line631.X2 = 5.124!
        Me.Line631.Y1 = 1.862645E-09!
        Me.Line631.Y2 = 0.1666667!
        '
        'Line632
        '
        Me.Line632.Height = 0.1666667!
        Me.Line632.Left = 5.687!
        Me.Line632.LineWeight = 0.0!
        Me.Line632.Name = "Line632"
        Me.Line632.Tag = ""
        Me.Line632.Top = 1.862645E-09!
        Me.Line632.Width = 0!
        Me.Line632.X1 = 5.687!
        Me.Line632.X2 = 5.687!
        Me.Line632.Y1 = 1.862645E-09!
        Me.Line632.Y2 = 0.1666667!
        '
        'Box325
        '
        Me.Box325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box325.Height = 0.1666667!
        Me.Box325.Left = 0!
        Me.Box325.Name = "Box325"
        Me.Box325.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box325.Tag = ""
        Me.Box325.Top = 1.862645E-09!
        Me.Box325.Width = 8.002001!
        '
        'Label1
        '
        Me.Label1.Height = 0.188!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: normal; text-al" &
    "ign: center; ddo-char-set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Day"
        Me.Label1.Top = 2.998!
        Me.Label1.Width = 0.4770001!
        '
        'Label8
        '
        Me.Label8.Height = 0.156!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.572!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: normal; text-al" &
    "ign: center; ddo-char-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Initials"
        Me.Label8.Top = 3.008!
        Me.Label8.Width = 0.389!
        '
        'Label10
        '
        Me.Label10.Height = 0.156!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.655!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: normal; text-al" &
    "ign: center; ddo-char-set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Initials"
        Me.Label10.Top = 2.998!
        Me.Label10.Width = 0.389!
        '
        'Label13
        '
        Me.Label13.Height = 0.188!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.116!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 6.75pt; fo" &
    "nt-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Time Out"
        Me.Label13.Top = 3.008!
        Me.Label13.Width = 0.5630002!
        '
        'Label12
        '
        Me.Label12.Height = 0.1980001!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.679!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 6.75pt; fo" &
    "nt-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Signature"
        Me.Label12.Top = 2.998!
        Me.Label12.Width = 1.581!
        '
        'Label11
        '
        Me.Label11.Height = 0.185!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.116!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 9pt; font-" &
    "weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Sign Out"
        Me.Label11.Top = 2.813!
        Me.Label11.Width = 2.136!
        '
        'Label9
        '
        Me.Label9.Height = 0.156!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.009!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: normal; text-al" &
    "ign: center; ddo-char-set: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Time In"
        Me.Label9.Top = 3.008!
        Me.Label9.Width = 0.5670002!
        '
        'Label7
        '
        Me.Label7.Height = 0.156!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.912!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: normal; text-al" &
    "ign: center; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Time Out"
        Me.Label7.Top = 2.998!
        Me.Label7.Width = 0.5670002!
        '
        'Label36
        '
        Me.Label36.Height = 0.181!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 2.912!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": center; ddo-char-set: 0"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Split Schedule Section"
        Me.Label36.Top = 2.817!
        Me.Label36.Width = 2.204!
        '
        'Label6
        '
        Me.Label6.Height = 0.185!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.739!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 9pt; font-" &
    "weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Sign in"
        Me.Label6.Top = 2.813!
        Me.Label6.Width = 2.17!
        '
        'Label4
        '
        Me.Label4.Height = 0.1780001!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.287!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 6.75pt; fo" &
    "nt-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Signature"
        Me.Label4.Top = 3.008!
        Me.Label4.Width = 1.625!
        '
        'Label3
        '
        Me.Label3.Height = 0.1780001!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.739!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 6.75pt; fo" &
    "nt-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Time In"
        Me.Label3.Top = 3.008!
        Me.Label3.Width = 0.548!
        '
        'Label607
        '
        Me.Label607.Height = 0.1879997!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 0.4770001!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: normal; text-al" &
    "ign: center; ddo-char-set: 1"
        Me.Label607.Tag = ""
        Me.Label607.Text = "Date"
        Me.Label607.Top = 2.998!
        Me.Label607.Width = 0.281!
        '
        'Label5
        '
        Me.Label5.Height = 0.197!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 7.241001!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 0"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Coding"
        Me.Label5.Top = 2.943!
        Me.Label5.Width = 0.7220001!
        '
        'Line386
        '
        Me.Line386.Height = 0!
        Me.Line386.Left = 0!
        Me.Line386.LineWeight = 1.0!
        Me.Line386.Name = "Line386"
        Me.Line386.Tag = ""
        Me.Line386.Top = 3.008!
        Me.Line386.Width = 7.252!
        Me.Line386.X1 = 0!
        Me.Line386.X2 = 7.252!
        Me.Line386.Y1 = 3.008!
        Me.Line386.Y2 = 3.008!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'SortByLastNameHeader
        '
        Me.SortByLastNameHeader.Height = 0!
        Me.SortByLastNameHeader.Name = "SortByLastNameHeader"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'SortByFirstNameHeader
        '
        Me.SortByFirstNameHeader.Height = 0!
        Me.SortByFirstNameHeader.Name = "SortByFirstNameHeader"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        Me.ChildIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label37
        '
        Me.Label37.Height = 0.1666667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.04500011!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label37.Tag = ""
        Me.Label37.Text = "1/2"
        Me.Label37.Top = 1.051!
        Me.Label37.Width = 0.4171872!
        '
        'Label42
        '
        Me.Label42.Height = 0.1666667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 2.178!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label42.Tag = ""
        Me.Label42.Text = "Entry Date"
        Me.Label42.Top = 0.458!
        Me.Label42.Width = 0.7793956!
        '
        'Label35
        '
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.045!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label35.Tag = ""
        Me.Label35.Text = "3/4"
        Me.Label35.Top = 0.867!
        Me.Label35.Width = 0.4171872!
        '
        'Label34
        '
        Me.Label34.Height = 0.1666667!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.04500011!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label34.Tag = ""
        Me.Label34.Text = "FT"
        Me.Label34.Top = 0.6670001!
        Me.Label34.Width = 0.4171872!
        '
        'Label33
        '
        Me.Label33.Height = 0.1666667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.04500011!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label33.Tag = ""
        Me.Label33.Text = "FT+"
        Me.Label33.Top = 0.458!
        Me.Label33.Width = 0.4171872!
        '
        'Shape6
        '
        Me.Shape6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Shape6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Height = 0.208!
        Me.Shape6.Left = 0.004999999!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape6.Tag = ""
        Me.Shape6.Top = 0!
        Me.Shape6.Width = 7.995!
        '
        'Shape7
        '
        Me.Shape7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Shape7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Height = 0.209!
        Me.Shape7.Left = 0.007999986!
        Me.Shape7.Name = "Shape7"
        Me.Shape7.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape7.Tag = ""
        Me.Shape7.Top = 0.208!
        Me.Shape7.Width = 4.321!
        '
        'Label638
        '
        Me.Label638.Height = 0.1666667!
        Me.Label638.HyperLink = Nothing
        Me.Label638.Left = 5.197125!
        Me.Label638.Name = "Label638"
        Me.Label638.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label638.Tag = ""
        Me.Label638.Text = "x "
        Me.Label638.Top = 0.334!
        Me.Label638.Width = 0.1768756!
        '
        'Label639
        '
        Me.Label639.Height = 0.1666667!
        Me.Label639.HyperLink = Nothing
        Me.Label639.Left = 5.197125!
        Me.Label639.Name = "Label639"
        Me.Label639.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label639.Tag = ""
        Me.Label639.Text = "x "
        Me.Label639.Top = 0.5423341!
        Me.Label639.Width = 0.1768756!
        '
        'Label640
        '
        Me.Label640.Height = 0.1666667!
        Me.Label640.HyperLink = Nothing
        Me.Label640.Left = 5.197125!
        Me.Label640.Name = "Label640"
        Me.Label640.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label640.Tag = ""
        Me.Label640.Text = "x "
        Me.Label640.Top = 0.7506668!
        Me.Label640.Width = 0.1768756!
        '
        'Label641
        '
        Me.Label641.Height = 0.1666667!
        Me.Label641.HyperLink = Nothing
        Me.Label641.Left = 5.197125!
        Me.Label641.Name = "Label641"
        Me.Label641.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label641.Tag = ""
        Me.Label641.Text = "x "
        Me.Label641.Top = 0.9590003!
        Me.Label641.Width = 0.1768756!
        '
        'Line642
        '
        Me.Line642.Height = 0!
        Me.Line642.Left = 4.426125!
        Me.Line642.LineWeight = 0.0!
        Me.Line642.Name = "Line642"
        Me.Line642.Tag = ""
        Me.Line642.Top = 0.4593755!
        Me.Line642.Width = 0.708333!
        Me.Line642.X1 = 4.426125!
        Me.Line642.X2 = 5.134458!
        Me.Line642.Y1 = 0.4593755!
        Me.Line642.Y2 = 0.4593755!
        '
        'Line643
        '
        Me.Line643.Height = 0!
        Me.Line643.Left = 4.426125!
        Me.Line643.LineWeight = 0.0!
        Me.Line643.Name = "Line643"
        Me.Line643.Tag = ""
        Me.Line643.Top = 0.6677098!
        Me.Line643.Width = 0.708333!
        Me.Line643.X1 = 4.426125!
        Me.Line643.X2 = 5.134458!
        Me.Line643.Y1 = 0.6677098!
        Me.Line643.Y2 = 0.6677098!
        '
        'Line644
        '
        Me.Line644.Height = 0!
        Me.Line644.Left = 4.426125!
        Me.Line644.LineWeight = 0.0!
        Me.Line644.Name = "Line644"
        Me.Line644.Tag = ""
        Me.Line644.Top = 0.8760423!
        Me.Line644.Width = 0.708333!
        Me.Line644.X1 = 4.426125!
        Me.Line644.X2 = 5.134458!
        Me.Line644.Y1 = 0.8760423!
        Me.Line644.Y2 = 0.8760423!
        '
        'Line645
        '
        Me.Line645.Height = 0!
        Me.Line645.Left = 4.426125!
        Me.Line645.LineWeight = 0.0!
        Me.Line645.Name = "Line645"
        Me.Line645.Tag = ""
        Me.Line645.Top = 1.084376!
        Me.Line645.Width = 0.708333!
        Me.Line645.X1 = 4.426125!
        Me.Line645.X2 = 5.134458!
        Me.Line645.Y1 = 1.084376!
        Me.Line645.Y2 = 1.084376!
        '
        'Line646
        '
        Me.Line646.Height = 0.0003755987!
        Me.Line646.Left = 5.540667!
        Me.Line646.LineWeight = 0.0!
        Me.Line646.Name = "Line646"
        Me.Line646.Tag = ""
        Me.Line646.Top = 0.4589999!
        Me.Line646.Width = 0.6574578!
        Me.Line646.X1 = 5.540667!
        Me.Line646.X2 = 6.198125!
        Me.Line646.Y1 = 0.4589999!
        Me.Line646.Y2 = 0.4593755!
        '
        'Line647
        '
        Me.Line647.Height = 4.118681E-05!
        Me.Line647.Left = 5.540667!
        Me.Line647.LineWeight = 0.0!
        Me.Line647.Name = "Line647"
        Me.Line647.Tag = ""
        Me.Line647.Top = 0.6673343!
        Me.Line647.Width = 0.6574578!
        Me.Line647.X1 = 5.540667!
        Me.Line647.X2 = 6.198125!
        Me.Line647.Y1 = 0.6673343!
        Me.Line647.Y2 = 0.6673755!
        '
        'Line648
        '
        Me.Line648.Height = 0.0002911687!
        Me.Line648.Left = 5.540667!
        Me.Line648.LineWeight = 0.0!
        Me.Line648.Name = "Line648"
        Me.Line648.Tag = ""
        Me.Line648.Top = 0.8753756!
        Me.Line648.Width = 0.6574578!
        Me.Line648.X1 = 5.540667!
        Me.Line648.X2 = 6.198125!
        Me.Line648.Y1 = 0.8756668!
        Me.Line648.Y2 = 0.8753756!
        '
        'Line649
        '
        Me.Line649.Height = 0.0003750324!
        Me.Line649.Left = 5.540667!
        Me.Line649.LineWeight = 0.0!
        Me.Line649.Name = "Line649"
        Me.Line649.Tag = ""
        Me.Line649.Top = 1.084001!
        Me.Line649.Width = 0.6574578!
        Me.Line649.X1 = 5.540667!
        Me.Line649.X2 = 6.198125!
        Me.Line649.Y1 = 1.084001!
        Me.Line649.Y2 = 1.084376!
        '
        'Label650
        '
        Me.Label650.Height = 0.1666667!
        Me.Label650.HyperLink = Nothing
        Me.Label650.Left = 5.374!
        Me.Label650.Name = "Label650"
        Me.Label650.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label650.Tag = ""
        Me.Label650.Text = "$"
        Me.Label650.Top = 0.334!
        Me.Label650.Width = 0.1666667!
        '
        'Label651
        '
        Me.Label651.Height = 0.1666667!
        Me.Label651.HyperLink = Nothing
        Me.Label651.Left = 5.374!
        Me.Label651.Name = "Label651"
        Me.Label651.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label651.Tag = ""
        Me.Label651.Text = "$"
        Me.Label651.Top = 0.5423341!
        Me.Label651.Width = 0.1666667!
        '
        'Label652
        '
        Me.Label652.Height = 0.1666667!
        Me.Label652.HyperLink = Nothing
        Me.Label652.Left = 5.374!
        Me.Label652.Name = "Label652"
        Me.Label652.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label652.Tag = ""
        Me.Label652.Text = "$"
        Me.Label652.Top = 0.7506668!
        Me.Label652.Width = 0.1666667!
        '
        'Label653
        '
        Me.Label653.Height = 0.1666667!
        Me.Label653.HyperLink = Nothing
        Me.Label653.Left = 5.374!
        Me.Label653.Name = "Label653"
        Me.Label653.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label653.Tag = ""
        Me.Label653.Text = "$"
        Me.Label653.Top = 0.9590003!
        Me.Label653.Width = 0.1666667!
        '
        'Label654
        '
        Me.Label654.Height = 0.1666667!
        Me.Label654.HyperLink = Nothing
        Me.Label654.Left = 6.197667!
        Me.Label654.Name = "Label654"
        Me.Label654.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label654.Tag = ""
        Me.Label654.Text = "= $"
        Me.Label654.Top = 0.3336244!
        Me.Label654.Width = 0.2083333!
        '
        'Label658
        '
        Me.Label658.Height = 0.1666667!
        Me.Label658.HyperLink = Nothing
        Me.Label658.Left = 6.197667!
        Me.Label658.Name = "Label658"
        Me.Label658.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label658.Tag = ""
        Me.Label658.Text = "= $"
        Me.Label658.Top = 0.5419585!
        Me.Label658.Width = 0.2083333!
        '
        'Label659
        '
        Me.Label659.Height = 0.1666667!
        Me.Label659.HyperLink = Nothing
        Me.Label659.Left = 6.197667!
        Me.Label659.Name = "Label659"
        Me.Label659.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label659.Tag = ""
        Me.Label659.Text = "= $"
        Me.Label659.Top = 0.7502912!
        Me.Label659.Width = 0.2083333!
        '
        'Label660
        '
        Me.Label660.Height = 0.1666667!
        Me.Label660.HyperLink = Nothing
        Me.Label660.Left = 6.197667!
        Me.Label660.Name = "Label660"
        Me.Label660.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label660.Tag = ""
        Me.Label660.Text = "= $"
        Me.Label660.Top = 0.9586248!
        Me.Label660.Width = 0.2294581!
        '
        'Line661
        '
        Me.Line661.Height = 0.0003756881!
        Me.Line661.Left = 6.447667!
        Me.Line661.LineWeight = 0.0!
        Me.Line661.Name = "Line661"
        Me.Line661.Tag = ""
        Me.Line661.Top = 0.4586243!
        Me.Line661.Width = 0.550458!
        Me.Line661.X1 = 6.447667!
        Me.Line661.X2 = 6.998125!
        Me.Line661.Y1 = 0.4586243!
        Me.Line661.Y2 = 0.459!
        '
        'Line662
        '
        Me.Line662.Height = 4.142523E-05!
        Me.Line662.Left = 6.447667!
        Me.Line662.LineWeight = 0.0!
        Me.Line662.Name = "Line662"
        Me.Line662.Tag = ""
        Me.Line662.Top = 0.6669586!
        Me.Line662.Width = 0.550458!
        Me.Line662.X1 = 6.447667!
        Me.Line662.X2 = 6.998125!
        Me.Line662.Y1 = 0.6669586!
        Me.Line662.Y2 = 0.667!
        '
        'Line663
        '
        Me.Line663.Height = 0.0002914071!
        Me.Line663.Left = 6.447667!
        Me.Line663.LineWeight = 0.0!
        Me.Line663.Name = "Line663"
        Me.Line663.Tag = ""
        Me.Line663.Top = 0.8749999!
        Me.Line663.Width = 0.550458!
        Me.Line663.X1 = 6.447667!
        Me.Line663.X2 = 6.998125!
        Me.Line663.Y1 = 0.8752913!
        Me.Line663.Y2 = 0.8749999!
        '
        'Line664
        '
        Me.Line664.Height = 0.0003759861!
        Me.Line664.Left = 6.447667!
        Me.Line664.LineWeight = 0.0!
        Me.Line664.Name = "Line664"
        Me.Line664.Tag = ""
        Me.Line664.Top = 1.083625!
        Me.Line664.Width = 0.550458!
        Me.Line664.X1 = 6.447667!
        Me.Line664.X2 = 6.998125!
        Me.Line664.Y1 = 1.083625!
        Me.Line664.Y2 = 1.084001!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 7.077!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Total: "
        Me.Label29.Top = 0.717!
        Me.Label29.Width = 0.3130002!
        '
        'Line27
        '
        Me.Line27.Height = 1.222!
        Me.Line27.Left = 4.329!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Tag = ""
        Me.Line27.Top = 0.208!
        Me.Line27.Width = 0!
        Me.Line27.X1 = 4.329!
        Me.Line27.X2 = 4.329!
        Me.Line27.Y1 = 0.208!
        Me.Line27.Y2 = 1.43!
        '
        'Line28
        '
        Me.Line28.Height = 0!
        Me.Line28.Left = 0!
        Me.Line28.LineWeight = 0.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Tag = ""
        Me.Line28.Top = 0.634!
        Me.Line28.Width = 4.329!
        Me.Line28.X1 = 0!
        Me.Line28.X2 = 4.329!
        Me.Line28.Y1 = 0.634!
        Me.Line28.Y2 = 0.634!
        '
        'Line29
        '
        Me.Line29.Height = 0!
        Me.Line29.Left = 0!
        Me.Line29.LineWeight = 0.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 0.8340001!
        Me.Line29.Width = 2.147!
        Me.Line29.X1 = 0!
        Me.Line29.X2 = 2.147!
        Me.Line29.Y1 = 0.8340001!
        Me.Line29.Y2 = 0.8340001!
        '
        'Line30
        '
        Me.Line30.Height = 0!
        Me.Line30.Left = 0!
        Me.Line30.LineWeight = 0.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 1.034!
        Me.Line30.Width = 2.147!
        Me.Line30.X1 = 0!
        Me.Line30.X2 = 2.147!
        Me.Line30.Y1 = 1.034!
        Me.Line30.Y2 = 1.034!
        '
        'Label30
        '
        Me.Label30.Height = 0.167!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.01800001!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Type"
        Me.Label30.Top = 0.218!
        Me.Label30.Width = 0.4171872!
        '
        'Label31
        '
        Me.Label31.Height = 0.167!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 1.286!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label31.Tag = ""
        Me.Label31.Text = "UNX Days"
        Me.Label31.Top = 0.218!
        Me.Label31.Width = 0.777!
        '
        'Label32
        '
        Me.Label32.Height = 0.167!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.462!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Regular Days"
        Me.Label32.Top = 0.218!
        Me.Label32.Width = 0.7769998!
        '
        'Line32
        '
        Me.Line32.Height = 1.223!
        Me.Line32.Left = 1.277!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.207!
        Me.Line32.Width = 1.192093E-07!
        Me.Line32.X1 = 1.277!
        Me.Line32.X2 = 1.277!
        Me.Line32.Y1 = 0.207!
        Me.Line32.Y2 = 1.43!
        '
        'Line31
        '
        Me.Line31.Height = 1.212!
        Me.Line31.Left = 0.462!
        Me.Line31.LineWeight = 0.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Tag = ""
        Me.Line31.Top = 0.218!
        Me.Line31.Width = 0!
        Me.Line31.X1 = 0.462!
        Me.Line31.X2 = 0.462!
        Me.Line31.Y1 = 0.218!
        Me.Line31.Y2 = 1.43!
        '
        'Label38
        '
        Me.Label38.Height = 0.1659999!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.7040001!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center"
        Me.Label38.Tag = ""
        Me.Label38.Text = "Attendance Designation Calculation"
        Me.Label38.Top = 0.02100001!
        Me.Label38.Width = 2.831234!
        '
        'Label39
        '
        Me.Label39.Height = 0.1659999!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 3.357!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center"
        Me.Label39.Tag = ""
        Me.Label39.Text = "[For Agency Use Only]"
        Me.Label39.Top = 0.02100001!
        Me.Label39.Width = 1.969001!
        '
        'Label40
        '
        Me.Label40.Height = 0.167!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 2.178!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Excessive Absenteeism:"
        Me.Label40.Top = 0.218!
        Me.Label40.Width = 1.272!
        '
        'Line33
        '
        Me.Line33.Height = 1.187!
        Me.Line33.Left = 2.147!
        Me.Line33.LineWeight = 0.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 0.243!
        Me.Line33.Width = 0!
        Me.Line33.X1 = 2.147!
        Me.Line33.X2 = 2.147!
        Me.Line33.Y1 = 0.243!
        Me.Line33.Y2 = 1.43!
        '
        'Label41
        '
        Me.Label41.Height = 0.1449999!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 6.369!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Fiscal Calculations"
        Me.Label41.Top = 0.0420001!
        Me.Label41.Width = 1.493001!
        '
        'Label43
        '
        Me.Label43.Height = 0.1666667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 2.285!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Authorized Representative"
        Me.Label43.Top = 1.051!
        Me.Label43.Width = 1.3!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.168!
        Me.CheckBox1.Left = 3.45!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox1.Text = "Yes"
        Me.CheckBox1.Top = 0.217!
        Me.CheckBox1.Width = 0.3669999!
        '
        'CheckBox2
        '
        Me.CheckBox2.Height = 0.168!
        Me.CheckBox2.Left = 3.817!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox2.Text = "No"
        Me.CheckBox2.Top = 0.217!
        Me.CheckBox2.Width = 0.3669999!
        '
        'Label44
        '
        Me.Label44.Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.008!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Child ID:"
        Me.Label44.Top = 1.46!
        Me.Label44.Width = 0.5220002!
        '
        'TextBox23
        '
        Me.TextBox23.DataField = "ChildID"
        Me.TextBox23.Height = 0.1668334!
        Me.TextBox23.Left = 0.5300002!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: " &
    "nowrap"
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "ChildID"
        Me.TextBox23.Top = 1.46!
        Me.TextBox23.Width = 0.5519998!
        '
        'Label45
        '
        Me.Label45.Height = 0.1666667!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 1.106!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label45.Tag = ""
        Me.Label45.Text = "Factor:"
        Me.Label45.Top = 1.46!
        Me.Label45.Width = 0.512!
        '
        'TextBox24
        '
        Me.TextBox24.DataField = "Factor"
        Me.TextBox24.Height = 0.1668333!
        Me.TextBox24.Left = 1.597!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "ChildID"
        Me.TextBox24.Top = 1.46!
        Me.TextBox24.Width = 0.3540001!
        '
        'Label46
        '
        Me.Label46.Height = 0.1666667!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 2.071!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label46.Tag = ""
        Me.Label46.Text = "CPID:"
        Me.Label46.Top = 1.46!
        Me.Label46.Width = 0.4969999!
        '
        'TextBox25
        '
        Me.TextBox25.DataField = "GearsID"
        Me.TextBox25.Height = 0.1668333!
        Me.TextBox25.Left = 2.624!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.TextBox25.Tag = ""
        Me.TextBox25.Text = "GearsID"
        Me.TextBox25.Top = 1.46!
        Me.TextBox25.Width = 0.5519998!
        '
        'Label47
        '
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 3.458!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Family ID:"
        Me.Label47.Top = 1.46!
        Me.Label47.Width = 0.5530002!
        '
        'TextBox26
        '
        Me.TextBox26.DataField = "FamilyID"
        Me.TextBox26.Height = 0.1668333!
        Me.TextBox26.Left = 4.019!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "FamilyID"
        Me.TextBox26.Top = 1.46!
        Me.TextBox26.Width = 0.5519998!
        '
        'Label48
        '
        Me.Label48.Height = 0.1666667!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 4.592!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label48.Tag = ""
        Me.Label48.Text = "Program:"
        Me.Label48.Top = 1.46!
        Me.Label48.Width = 0.5530002!
        '
        'TextBox27
        '
        Me.TextBox27.DataField = "ProgramName"
        Me.TextBox27.Height = 0.1668333!
        Me.TextBox27.Left = 5.153001!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: n" &
    "owrap"
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = "ProgramName"
        Me.TextBox27.Top = 1.46!
        Me.TextBox27.Width = 0.9279997!
        '
        'Label49
        '
        Me.Label49.Height = 0.1666667!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 6.163!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Fee:"
        Me.Label49.Top = 1.46!
        Me.Label49.Width = 0.3460004!
        '
        'TextBox28
        '
        Me.TextBox28.DataField = "FamilyFeeString"
        Me.TextBox28.Height = 0.1668333!
        Me.TextBox28.Left = 6.509002!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1;" &
    " ddo-wrap-mode: nowrap"
        Me.TextBox28.Tag = ""
        Me.TextBox28.Text = "FamilyFeeString"
        Me.TextBox28.Top = 1.46!
        Me.TextBox28.Width = 1.498998!
        '
        'Specialist
        '
        Me.Specialist.DataField = "SpecialistName"
        Me.Specialist.Height = 0.1666667!
        Me.Specialist.Left = 0.637!
        Me.Specialist.Name = "Specialist"
        Me.Specialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.Specialist.Tag = ""
        Me.Specialist.Text = "SpecialistName"
        Me.Specialist.Top = 1.67!
        Me.Specialist.Width = 1.625!
        '
        'Label79
        '
        Me.Label79.Height = 0.1666667!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.012!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label79.Tag = ""
        Me.Label79.Text = "Specialist:"
        Me.Label79.Top = 1.67!
        Me.Label79.Width = 0.6041667!
        '
        'Text86
        '
        Me.Text86.DataField = "TimeSheetID"
        Me.Text86.Height = 0.1666667!
        Me.Text86.Left = 4.569001!
        Me.Text86.Name = "Text86"
        Me.Text86.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: right"
        Me.Text86.Tag = ""
        Me.Text86.Text = "TimeSheetID"
        Me.Text86.Top = 1.67!
        Me.Text86.Width = 1.791667!
        '
        'Barcode1
        '
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "Barcode"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.146!
        Me.Barcode1.Left = 6.484001!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0!
        Me.Barcode1.QuietZoneLeft = 0!
        Me.Barcode1.QuietZoneRight = 0!
        Me.Barcode1.QuietZoneTop = 0!
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 1.67!
        Me.Barcode1.Width = 1.458!
        '
        'Box665
        '
        Me.Box665.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box665.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box665.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box665.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box665.Height = 1.43!
        Me.Box665.Left = 0!
        Me.Box665.Name = "Box665"
        Me.Box665.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box665.Tag = ""
        Me.Box665.Top = 0!
        Me.Box665.Width = 8.0!
        '
        'ProviderID
        '
        Me.ProviderID.DataField = "ProviderID"
        Me.ProviderID.Height = 0!
        Me.ProviderID.Name = "ProviderID"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'ProgramID
        '
        Me.ProgramID.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox22, Me.Label6, Me.Label36, Me.Label13, Me.Label11, Me.Label12, Me.Label16, Me.Box479, Me.Label469, Me.Label468, Me.Label467, Me.Label466, Me.Label465, Me.Label464, Me.Label470, Me.Text456, Me.Box478, Me.TextBox15, Me.Text461, Me.Text454, Me.Text459, Me.Text452, Me.Text457, Me.Text450, Me.TextBox19, Me.Label27, Me.TextBox18, Me.Label20, Me.TextBox17, Me.Label18, Me.TextBox16, Me.Label17, Me.TextBox20, Me.TextBox1, Me.Label2, Me.Label496, Me.Line10, Me.Line501, Me.Line502, Me.Line503, Me.Line504, Me.Line505, Me.Line506, Me.Shape1, Me.TextBox4, Me.Label19, Me.TextBox8, Me.Label21, Me.TextBox9, Me.Label22, Me.TextBox10, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.Label14, Me.Label15, Me.Line15, Me.TextBox2, Me.TextBox3, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox14, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line22, Me.Line23, Me.Line24, Me.Line25, Me.Text574, Me.Text573, Me.Text575, Me.Label474, Me.ReportInfo2, Me.Label28, Me.Line12, Me.Line34, Me.Line37, Me.Line38, Me.Line39, Me.Line40, Me.Line41, Me.Shape4, Me.Label1, Me.Label8, Me.Label10, Me.Label9, Me.Label7, Me.Label4, Me.Label3, Me.Label607, Me.Label5, Me.Line386, Me.Line44, Me.Line43, Me.Line36, Me.Line42, Me.Line45, Me.Line35, Me.Line46, Me.Line47, Me.Line48, Me.Line49, Me.Shape2, Me.Line498, Me.LogoImage})
        Me.ProgramID.DataField = "ProgramID"
        Me.ProgramID.Height = 3.196355!
        Me.ProgramID.Name = "ProgramID"
        '
        'TextBox22
        '
        Me.TextBox22.DataField = "ReportMonthYear"
        Me.TextBox22.Height = 0.291!
        Me.TextBox22.Left = 0.037!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "color: Black; font-size: 14.25pt; font-weight: bold; text-align: center; white-sp" &
    "ace: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "ReportMonthYear"
        Me.TextBox22.Top = 0.167!
        Me.TextBox22.Width = 7.953!
        '
        'Label16
        '
        Me.Label16.Height = 0.2880002!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.147!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 8.25pt; font-weight: bold;" &
    " text-align: center; ddo-char-set: 0"
        Me.Label16.Tag = ""
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.Top = 2.347!
        Me.Label16.Width = 7.796!
        '
        'Box479
        '
        Me.Box479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box479.Height = 0.5100001!
        Me.Box479.Left = 0!
        Me.Box479.Name = "Box479"
        Me.Box479.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box479.Tag = ""
        Me.Box479.Top = 1.836!
        Me.Box479.Width = 8.0!
        '
        'Label469
        '
        Me.Label469.Height = 0.1666667!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 6.865!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label469.Tag = ""
        Me.Label469.Text = "Saturday"
        Me.Label469.Top = 1.836!
        Me.Label469.Width = 1.105999!
        '
        'Label468
        '
        Me.Label468.Height = 0.1666667!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 5.791!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label468.Tag = ""
        Me.Label468.Text = "Friday"
        Me.Label468.Top = 1.836!
        Me.Label468.Width = 1.062333!
        '
        'Label467
        '
        Me.Label467.Height = 0.1666667!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 4.709!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label467.Tag = ""
        Me.Label467.Text = "Thursday"
        Me.Label467.Top = 1.846417!
        Me.Label467.Width = 1.061!
        '
        'Label466
        '
        Me.Label466.Height = 0.1666667!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 3.709!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label466.Tag = ""
        Me.Label466.Text = "Wednesday"
        Me.Label466.Top = 1.846!
        Me.Label466.Width = 1.0!
        '
        'Label465
        '
        Me.Label465.Height = 0.1666667!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 2.709!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label465.Tag = ""
        Me.Label465.Text = "Tuesday"
        Me.Label465.Top = 1.846417!
        Me.Label465.Width = 1.0!
        '
        'Label464
        '
        Me.Label464.Height = 0.1666667!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 1.657!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label464.Tag = ""
        Me.Label464.Text = "Monday"
        Me.Label464.Top = 1.846!
        Me.Label464.Width = 1.0!
        '
        'Label470
        '
        Me.Label470.Height = 0.1666667!
        Me.Label470.HyperLink = Nothing
        Me.Label470.Left = 0.652!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label470.Tag = ""
        Me.Label470.Text = "Sunday"
        Me.Label470.Top = 1.8465!
        Me.Label470.Width = 1.0!
        '
        'Text456
        '
        Me.Text456.DataField = "RegSat"
        Me.Text456.Height = 0.2916667!
        Me.Text456.Left = 6.865!
        Me.Text456.Name = "Text456"
        Me.Text456.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text456.Tag = ""
        Me.Text456.Text = "RegSat"
        Me.Text456.Top = 2.055!
        Me.Text456.Width = 1.085166!
        '
        'Box478
        '
        Me.Box478.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box478.Height = 0.1770001!
        Me.Box478.Left = 0!
        Me.Box478.Name = "Box478"
        Me.Box478.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box478.Tag = ""
        Me.Box478.Top = 1.836!
        Me.Box478.Width = 8.002001!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "vSunHours"
        Me.TextBox15.Height = 0.1454999!
        Me.TextBox15.Left = 5.429!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "vhrSun"
        Me.TextBox15.Top = 1.606!
        Me.TextBox15.Width = 0.3366663!
        '
        'Text461
        '
        Me.Text461.DataField = "RegFri"
        Me.Text461.Height = 0.2916667!
        Me.Text461.Left = 5.769833!
        Me.Text461.Name = "Text461"
        Me.Text461.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text461.Tag = ""
        Me.Text461.Text = "RegFri"
        Me.Text461.Top = 2.0445!
        Me.Text461.Width = 1.0835!
        '
        'Text454
        '
        Me.Text454.DataField = "RegThu"
        Me.Text454.Height = 0.2916667!
        Me.Text454.Left = 4.709!
        Me.Text454.Name = "Text454"
        Me.Text454.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text454.Tag = ""
        Me.Text454.Text = "RegThu"
        Me.Text454.Top = 2.034!
        Me.Text454.Width = 1.033!
        '
        'Text459
        '
        Me.Text459.DataField = "RegWed"
        Me.Text459.Height = 0.2916667!
        Me.Text459.Left = 3.709!
        Me.Text459.Name = "Text459"
        Me.Text459.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text459.Tag = ""
        Me.Text459.Text = "RegWed"
        Me.Text459.Top = 2.034!
        Me.Text459.Width = 1.0!
        '
        'Text452
        '
        Me.Text452.DataField = "RegTue"
        Me.Text452.Height = 0.2916667!
        Me.Text452.Left = 2.709!
        Me.Text452.Name = "Text452"
        Me.Text452.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text452.Tag = ""
        Me.Text452.Text = "RegTue"
        Me.Text452.Top = 2.044!
        Me.Text452.Width = 1.0!
        '
        'Text457
        '
        Me.Text457.DataField = "RegMon"
        Me.Text457.Height = 0.2916667!
        Me.Text457.Left = 1.657!
        Me.Text457.Name = "Text457"
        Me.Text457.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text457.Tag = ""
        Me.Text457.Text = "RegMon"
        Me.Text457.Top = 2.055!
        Me.Text457.Width = 1.0!
        '
        'Text450
        '
        Me.Text450.DataField = "RegSun"
        Me.Text450.Height = 0.2916667!
        Me.Text450.Left = 0.652!
        Me.Text450.Name = "Text450"
        Me.Text450.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text450.Tag = ""
        Me.Text450.Text = "RegSun"
        Me.Text450.Top = 2.034!
        Me.Text450.Width = 1.0!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "Phone"
        Me.TextBox19.Height = 0.1676667!
        Me.TextBox19.Left = 6.406!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "Phone"
        Me.TextBox19.Top = 0.82!
        Me.TextBox19.Width = 1.461!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 6.032!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Phone:"
        Me.Label27.Top = 0.82!
        Me.Label27.Width = 0.374!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "FamilyName"
        Me.TextBox18.Height = 0.1676667!
        Me.TextBox18.Left = 4.24!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "FamilyName"
        Me.TextBox18.Top = 0.821!
        Me.TextBox18.Width = 1.69!
        '
        'Label20
        '
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.543!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Parent Name:"
        Me.Label20.Top = 0.821!
        Me.Label20.Width = 0.697!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "ChildAge"
        Me.TextBox17.Height = 0.1676667!
        Me.TextBox17.Left = 2.322!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "Age"
        Me.TextBox17.Top = 0.821!
        Me.TextBox17.Width = 1.096!
        '
        'Label18
        '
        Me.Label18.Height = 0.1666667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 2.021!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Age:"
        Me.Label18.Top = 0.822!
        Me.Label18.Width = 0.3009998!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "BirthDate"
        Me.TextBox16.Height = 0.1676667!
        Me.TextBox16.Left = 0.739!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "BirthDate"
        Me.TextBox16.Top = 0.823!
        Me.TextBox16.Width = 0.6794999!
        '
        'Label17
        '
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.042!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Date of Birth:"
        Me.Label17.Top = 0.823!
        Me.Label17.Width = 0.6970002!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "ProviderNameFormatted"
        Me.TextBox20.Height = 0.2083333!
        Me.TextBox20.Left = 0!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "color: Black; font-size: 14.25pt; font-weight: bold; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "Provider name"
        Me.TextBox20.Top = 0.574!
        Me.TextBox20.Width = 6.055!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "Memo"
        Me.TextBox1.Height = 0.4999999!
        Me.TextBox1.Left = 0.042!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: inherit; ddo-wrap-mode: " &
    "inherit"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "txtMemo"
        Me.TextBox1.Top = 1.293!
        Me.TextBox1.Width = 4.926001!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.07!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Reg"
        Me.Label2.Top = 1.439!
        Me.Label2.Width = 0.3435001!
        '
        'Label496
        '
        Me.Label496.Height = 0.1666667!
        Me.Label496.HyperLink = Nothing
        Me.Label496.Left = 0.008000001!
        Me.Label496.Name = "Label496"
        Me.Label496.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label496.Tag = ""
        Me.Label496.Text = "Schedule"
        Me.Label496.Top = 2.096!
        Me.Label496.Width = 0.6!
        '
        'Line10
        '
        Me.Line10.Height = 0.51!
        Me.Line10.Left = 0.629!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 1.836!
        Me.Line10.Width = 0!
        Me.Line10.X1 = 0.629!
        Me.Line10.X2 = 0.629!
        Me.Line10.Y1 = 1.836!
        Me.Line10.Y2 = 2.346!
        '
        'Line501
        '
        Me.Line501.Height = 0.51!
        Me.Line501.Left = 1.65!
        Me.Line501.LineWeight = 0.0!
        Me.Line501.Name = "Line501"
        Me.Line501.Tag = ""
        Me.Line501.Top = 1.836!
        Me.Line501.Width = 0!
        Me.Line501.X1 = 1.65!
        Me.Line501.X2 = 1.65!
        Me.Line501.Y1 = 1.836!
        Me.Line501.Y2 = 2.346!
        '
        'Line502
        '
        Me.Line502.Height = 0.51!
        Me.Line502.Left = 2.694!
        Me.Line502.LineWeight = 0.0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 1.836!
        Me.Line502.Width = 0!
        Me.Line502.X1 = 2.694!
        Me.Line502.X2 = 2.694!
        Me.Line502.Y1 = 1.836!
        Me.Line502.Y2 = 2.346!
        '
        'Line503
        '
        Me.Line503.Height = 0.5!
        Me.Line503.Left = 3.709!
        Me.Line503.LineWeight = 0.0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 1.846!
        Me.Line503.Width = 0!
        Me.Line503.X1 = 3.709!
        Me.Line503.X2 = 3.709!
        Me.Line503.Y1 = 1.846!
        Me.Line503.Y2 = 2.346!
        '
        'Line504
        '
        Me.Line504.Height = 0.5!
        Me.Line504.Left = 4.709!
        Me.Line504.LineWeight = 0.0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 1.846!
        Me.Line504.Width = 0!
        Me.Line504.X1 = 4.709!
        Me.Line504.X2 = 4.709!
        Me.Line504.Y1 = 1.846!
        Me.Line504.Y2 = 2.346!
        '
        'Line505
        '
        Me.Line505.Height = 0.51!
        Me.Line505.Left = 5.77!
        Me.Line505.LineWeight = 0.0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 1.836!
        Me.Line505.Width = 0!
        Me.Line505.X1 = 5.77!
        Me.Line505.X2 = 5.77!
        Me.Line505.Y1 = 1.836!
        Me.Line505.Y2 = 2.346!
        '
        'Line506
        '
        Me.Line506.Height = 0.51!
        Me.Line506.Left = 6.865!
        Me.Line506.LineWeight = 0.0!
        Me.Line506.Name = "Line506"
        Me.Line506.Tag = ""
        Me.Line506.Top = 1.836!
        Me.Line506.Width = 0.0004591942!
        Me.Line506.X1 = 6.865!
        Me.Line506.X2 = 6.865459!
        Me.Line506.Y1 = 1.836!
        Me.Line506.Y2 = 2.346!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Gainsboro
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.268!
        Me.Shape1.Left = 0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.9899999!
        Me.Shape1.Width = 8.002!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "rSatHours"
        Me.TextBox4.Height = 0.1450001!
        Me.TextBox4.Left = 7.571!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "RhrSat"
        Me.TextBox4.Top = 1.4385!
        Me.TextBox4.Width = 0.321667!
        '
        'Label19
        '
        Me.Label19.Height = 0.1251666!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 7.57!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "SAT"
        Me.Label19.Top = 1.2925!
        Me.Label19.Width = 0.3435001!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "rFriHours"
        Me.TextBox8.Height = 0.1454999!
        Me.TextBox8.Left = 7.227!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "RhrFr"
        Me.TextBox8.Top = 1.439!
        Me.TextBox8.Width = 0.3439999!
        '
        'Label21
        '
        Me.Label21.Height = 0.1251666!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 7.227!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label21.Tag = ""
        Me.Label21.Text = "FRI"
        Me.Label21.Top = 1.293!
        Me.Label21.Width = 0.3435001!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "rThuHours"
        Me.TextBox9.Height = 0.1460001!
        Me.TextBox9.Left = 6.789!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "RhrTh"
        Me.TextBox9.Top = 1.4385!
        Me.TextBox9.Width = 0.4416668!
        '
        'Label22
        '
        Me.Label22.Height = 0.1251666!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 6.789!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label22.Tag = ""
        Me.Label22.Text = "THURS"
        Me.Label22.Top = 1.293!
        Me.Label22.Width = 0.4384999!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "rWedHours"
        Me.TextBox10.Height = 0.1454999!
        Me.TextBox10.Left = 6.446!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "RhrWed"
        Me.TextBox10.Top = 1.439!
        Me.TextBox10.Width = 0.3366663!
        '
        'Label23
        '
        Me.Label23.Height = 0.1251666!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 6.446!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = "WED"
        Me.Label23.Top = 1.293!
        Me.Label23.Width = 0.3435001!
        '
        'Label24
        '
        Me.Label24.Height = 0.1251666!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 5.758!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label24.Tag = ""
        Me.Label24.Text = "MON"
        Me.Label24.Top = 1.293!
        Me.Label24.Width = 0.3435001!
        '
        'Label25
        '
        Me.Label25.Height = 0.1251666!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 6.102!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label25.Tag = ""
        Me.Label25.Text = "TUES"
        Me.Label25.Top = 1.293!
        Me.Label25.Width = 0.3435001!
        '
        'Label26
        '
        Me.Label26.Height = 0.1251666!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 5.414!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label26.Tag = ""
        Me.Label26.Text = "SUN"
        Me.Label26.Top = 1.293!
        Me.Label26.Width = 0.3435001!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "rTueHours"
        Me.TextBox11.Height = 0.1454999!
        Me.TextBox11.Left = 6.101!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "RhrTues"
        Me.TextBox11.Top = 1.4385!
        Me.TextBox11.Width = 0.3366663!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "rMonHours"
        Me.TextBox12.Height = 0.1454999!
        Me.TextBox12.Left = 5.757!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "RhrMon"
        Me.TextBox12.Top = 1.4385!
        Me.TextBox12.Width = 0.3366663!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "rSunHours"
        Me.TextBox13.Height = 0.1454999!
        Me.TextBox13.Left = 5.421!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "RhrSun"
        Me.TextBox13.Top = 1.4385!
        Me.TextBox13.Width = 0.3366663!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 5.07!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Vac"
        Me.Label14.Top = 1.626!
        Me.Label14.Width = 0.3435001!
        '
        'Label15
        '
        Me.Label15.DataField = "ChildName"
        Me.Label15.Height = 0.24!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.04200006!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Child Name"
        Me.Label15.Top = 0.987!
        Me.Label15.Width = 7.929!
        '
        'Line15
        '
        Me.Line15.Height = 0.004999995!
        Me.Line15.Left = 5.414!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 1.579!
        Me.Line15.Width = 2.507!
        Me.Line15.X1 = 5.414!
        Me.Line15.X2 = 7.921!
        Me.Line15.Y1 = 1.584!
        Me.Line15.Y2 = 1.579!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "vSatHours"
        Me.TextBox2.Height = 0.1450001!
        Me.TextBox2.Left = 7.579!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "vhrSat"
        Me.TextBox2.Top = 1.606!
        Me.TextBox2.Width = 0.321667!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "vFriHours"
        Me.TextBox3.Height = 0.1454999!
        Me.TextBox3.Left = 7.235!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "vhrFr"
        Me.TextBox3.Top = 1.6065!
        Me.TextBox3.Width = 0.3439999!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "vThuHours"
        Me.TextBox5.Height = 0.1460001!
        Me.TextBox5.Left = 6.797!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "vhrTh"
        Me.TextBox5.Top = 1.606!
        Me.TextBox5.Width = 0.4416668!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "vWedHours"
        Me.TextBox6.Height = 0.1454999!
        Me.TextBox6.Left = 6.454!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "vhrWed"
        Me.TextBox6.Top = 1.6065!
        Me.TextBox6.Width = 0.3366663!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "vTueHours"
        Me.TextBox7.Height = 0.1454999!
        Me.TextBox7.Left = 6.109!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "vhrTues"
        Me.TextBox7.Top = 1.606!
        Me.TextBox7.Width = 0.3366663!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "vMonHours"
        Me.TextBox14.Height = 0.1454999!
        Me.TextBox14.Left = 5.765!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "vhrMon"
        Me.TextBox14.Top = 1.606!
        Me.TextBox14.Width = 0.3366663!
        '
        'Line16
        '
        Me.Line16.Height = 0.3759999!
        Me.Line16.Left = 7.579!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 1.417!
        Me.Line16.Width = 0!
        Me.Line16.X1 = 7.579!
        Me.Line16.X2 = 7.579!
        Me.Line16.Y1 = 1.417!
        Me.Line16.Y2 = 1.793!
        '
        'Line17
        '
        Me.Line17.Height = 0.3759999!
        Me.Line17.Left = 5.757!
        Me.Line17.LineWeight = 0.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 1.417!
        Me.Line17.Width = 0!
        Me.Line17.X1 = 5.757!
        Me.Line17.X2 = 5.757!
        Me.Line17.Y1 = 1.417!
        Me.Line17.Y2 = 1.793!
        '
        'Line18
        '
        Me.Line18.Height = 0.376!
        Me.Line18.Left = 6.109!
        Me.Line18.LineWeight = 0.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 1.418!
        Me.Line18.Width = 0!
        Me.Line18.X1 = 6.109!
        Me.Line18.X2 = 6.109!
        Me.Line18.Y1 = 1.418!
        Me.Line18.Y2 = 1.794!
        '
        'Line19
        '
        Me.Line19.Height = 0.3759999!
        Me.Line19.Left = 6.454!
        Me.Line19.LineWeight = 0.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 1.417!
        Me.Line19.Width = 0!
        Me.Line19.X1 = 6.454!
        Me.Line19.X2 = 6.454!
        Me.Line19.Y1 = 1.417!
        Me.Line19.Y2 = 1.793!
        '
        'Line20
        '
        Me.Line20.Height = 0.3759999!
        Me.Line20.Left = 6.797!
        Me.Line20.LineWeight = 0.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 1.417!
        Me.Line20.Width = 0!
        Me.Line20.X1 = 6.797!
        Me.Line20.X2 = 6.797!
        Me.Line20.Y1 = 1.417!
        Me.Line20.Y2 = 1.793!
        '
        'Line22
        '
        Me.Line22.Height = 0.3759999!
        Me.Line22.Left = 7.239!
        Me.Line22.LineWeight = 0.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 1.417!
        Me.Line22.Width = 0!
        Me.Line22.X1 = 7.239!
        Me.Line22.X2 = 7.239!
        Me.Line22.Y1 = 1.417!
        Me.Line22.Y2 = 1.793!
        '
        'Line23
        '
        Me.Line23.Height = 0.2079999!
        Me.Line23.Left = 2.0!
        Me.Line23.LineWeight = 0.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 0.782!
        Me.Line23.Width = 0!
        Me.Line23.X1 = 2.0!
        Me.Line23.X2 = 2.0!
        Me.Line23.Y1 = 0.782!
        Me.Line23.Y2 = 0.9899999!
        '
        'Line24
        '
        Me.Line24.Height = 0.2079999!
        Me.Line24.Left = 3.487!
        Me.Line24.LineWeight = 0.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 0.782!
        Me.Line24.Width = 0!
        Me.Line24.X1 = 3.487!
        Me.Line24.X2 = 3.487!
        Me.Line24.Y1 = 0.782!
        Me.Line24.Y2 = 0.9899999!
        '
        'Line25
        '
        Me.Line25.Height = 0.2079999!
        Me.Line25.Left = 6.007!
        Me.Line25.LineWeight = 0.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 0.782!
        Me.Line25.Width = 0!
        Me.Line25.X1 = 6.007!
        Me.Line25.X2 = 6.007!
        Me.Line25.Y1 = 0.782!
        Me.Line25.Y2 = 0.9899999!
        '
        'Text574
        '
        Me.Text574.DataField = "AgencyCityStateZip"
        Me.Text574.Height = 0.1458333!
        Me.Text574.Left = 6.054667!
        Me.Text574.Name = "Text574"
        Me.Text574.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text574.Tag = ""
        Me.Text574.Text = "=FixCityStateZip([AgencyCity],[AgencyState],[AgencyZipCode])"
        Me.Text574.Top = 0.3125!
        Me.Text574.Width = 1.916667!
        '
        'Text573
        '
        Me.Text573.DataField = "AgencyAddress"
        Me.Text573.Height = 0.1458333!
        Me.Text573.Left = 6.054667!
        Me.Text573.Name = "Text573"
        Me.Text573.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text573.Tag = ""
        Me.Text573.Text = "AgencyAddress"
        Me.Text573.Top = 0.1666666!
        Me.Text573.Width = 1.916667!
        '
        'Text575
        '
        Me.Text575.DataField = "AgencyPhoneFormatted"
        Me.Text575.Height = 0.1458333!
        Me.Text575.Left = 6.054667!
        Me.Text575.Name = "Text575"
        Me.Text575.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Text575.Tag = ""
        Me.Text575.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.Text575.Top = 0.4583334!
        Me.Text575.Width = 1.916667!
        '
        'Label474
        '
        Me.Label474.Height = 0.1666667!
        Me.Label474.HyperLink = Nothing
        Me.Label474.Left = 6.055!
        Me.Label474.Name = "Label474"
        Me.Label474.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label474.Tag = ""
        Me.Label474.Text = "Mail To:"
        Me.Label474.Top = 0!
        Me.Label474.Width = 0.8333333!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "{RunDateTime:MM/dd/yy}"
        Me.ReportInfo2.Height = 0.167!
        Me.ReportInfo2.Left = 7.196!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: normal; font-weight" &
    ": normal; text-align: right; ddo-char-set: 1"
        Me.ReportInfo2.SummaryGroup = "ProgramID"
        Me.ReportInfo2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo2.Top = 0.653!
        Me.ReportInfo2.Width = 0.7543001!
        '
        'Label28
        '
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 6.557!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Date Printed"
        Me.Label28.Top = 0.6530001!
        Me.Label28.Width = 0.6389998!
        '
        'Line12
        '
        Me.Line12.Height = 2.03!
        Me.Line12.Left = 8.0!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0.7820001!
        Me.Line12.Width = 0!
        Me.Line12.X1 = 8.0!
        Me.Line12.X2 = 8.0!
        Me.Line12.Y1 = 0.7820001!
        Me.Line12.Y2 = 2.812!
        '
        'Line34
        '
        Me.Line34.Height = 1.733!
        Me.Line34.Left = 0!
        Me.Line34.LineWeight = 1.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Tag = ""
        Me.Line34.Top = 1.084!
        Me.Line34.Width = 0!
        Me.Line34.X1 = 0!
        Me.Line34.X2 = 0!
        Me.Line34.Y1 = 1.084!
        Me.Line34.Y2 = 2.817!
        '
        'Line37
        '
        Me.Line37.Height = 0.0004720688!
        Me.Line37.Left = 5.414!
        Me.Line37.LineWeight = 1.0!
        Me.Line37.Name = "Line37"
        Me.Line37.Tag = ""
        Me.Line37.Top = 1.418528!
        Me.Line37.Width = 2.507!
        Me.Line37.X1 = 5.414!
        Me.Line37.X2 = 7.921!
        Me.Line37.Y1 = 1.419!
        Me.Line37.Y2 = 1.418528!
        '
        'Line38
        '
        Me.Line38.Height = 0.0004719496!
        Me.Line38.Left = 5.414!
        Me.Line38.LineWeight = 1.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Tag = ""
        Me.Line38.Top = 1.792528!
        Me.Line38.Width = 2.507!
        Me.Line38.X1 = 5.414!
        Me.Line38.X2 = 7.921!
        Me.Line38.Y1 = 1.793!
        Me.Line38.Y2 = 1.792528!
        '
        'Line39
        '
        Me.Line39.Height = 0.3759999!
        Me.Line39.Left = 5.414!
        Me.Line39.LineWeight = 0.0!
        Me.Line39.Name = "Line39"
        Me.Line39.Tag = ""
        Me.Line39.Top = 1.419!
        Me.Line39.Width = 0!
        Me.Line39.X1 = 5.414!
        Me.Line39.X2 = 5.414!
        Me.Line39.Y1 = 1.419!
        Me.Line39.Y2 = 1.795!
        '
        'Line40
        '
        Me.Line40.Height = 0.3759999!
        Me.Line40.Left = 7.921!
        Me.Line40.LineWeight = 0.0!
        Me.Line40.Name = "Line40"
        Me.Line40.Tag = ""
        Me.Line40.Top = 1.417!
        Me.Line40.Width = 0!
        Me.Line40.X1 = 7.921!
        Me.Line40.X2 = 7.921!
        Me.Line40.Y1 = 1.417!
        Me.Line40.Y2 = 1.793!
        '
        'Line41
        '
        Me.Line41.Height = 0.5779999!
        Me.Line41.Left = 5.01!
        Me.Line41.LineWeight = 0.0!
        Me.Line41.Name = "Line41"
        Me.Line41.Tag = ""
        Me.Line41.Top = 1.258!
        Me.Line41.Width = 0!
        Me.Line41.X1 = 5.01!
        Me.Line41.X2 = 5.01!
        Me.Line41.Y1 = 1.258!
        Me.Line41.Y2 = 1.836!
        '
        'Shape4
        '
        Me.Shape4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Height = 0.2083333!
        Me.Shape4.Left = 0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Tag = ""
        Me.Shape4.Top = 0.782!
        Me.Shape4.Width = 8.002!
        '
        'Line44
        '
        Me.Line44.Height = 0.3740001!
        Me.Line44.Left = 7.26!
        Me.Line44.LineWeight = 0.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 2.812!
        Me.Line44.Width = 0!
        Me.Line44.X1 = 7.26!
        Me.Line44.X2 = 7.26!
        Me.Line44.Y1 = 2.812!
        Me.Line44.Y2 = 3.186!
        '
        'Line43
        '
        Me.Line43.Height = 0.3740001!
        Me.Line43.Left = 5.116!
        Me.Line43.LineWeight = 0.0!
        Me.Line43.Name = "Line43"
        Me.Line43.Tag = ""
        Me.Line43.Top = 2.812!
        Me.Line43.Width = 0!
        Me.Line43.X1 = 5.116!
        Me.Line43.X2 = 5.116!
        Me.Line43.Y1 = 2.812!
        Me.Line43.Y2 = 3.186!
        '
        'Line36
        '
        Me.Line36.Height = 0.3740001!
        Me.Line36.Left = 2.909!
        Me.Line36.LineWeight = 0.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Tag = ""
        Me.Line36.Top = 2.812!
        Me.Line36.Width = 0!
        Me.Line36.X1 = 2.909!
        Me.Line36.X2 = 2.909!
        Me.Line36.Y1 = 2.812!
        Me.Line36.Y2 = 3.186!
        '
        'Line42
        '
        Me.Line42.Height = 0.3740001!
        Me.Line42.Left = 0.739!
        Me.Line42.LineWeight = 0.0!
        Me.Line42.Name = "Line42"
        Me.Line42.Tag = ""
        Me.Line42.Top = 2.812!
        Me.Line42.Width = 0!
        Me.Line42.X1 = 0.739!
        Me.Line42.X2 = 0.739!
        Me.Line42.Y1 = 2.812!
        Me.Line42.Y2 = 3.186!
        '
        'Line45
        '
        Me.Line45.Height = 0.1880002!
        Me.Line45.Left = 0.4349999!
        Me.Line45.LineWeight = 0.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 3.008!
        Me.Line45.Width = 8.940697E-08!
        Me.Line45.X1 = 0.435!
        Me.Line45.X2 = 0.4349999!
        Me.Line45.Y1 = 3.008!
        Me.Line45.Y2 = 3.196!
        '
        'Line35
        '
        Me.Line35.Height = 0.1880002!
        Me.Line35.Left = 1.277!
        Me.Line35.LineWeight = 0.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Tag = ""
        Me.Line35.Top = 3.008!
        Me.Line35.Width = 0!
        Me.Line35.X1 = 1.277!
        Me.Line35.X2 = 1.277!
        Me.Line35.Y1 = 3.008!
        Me.Line35.Y2 = 3.196!
        '
        'Line46
        '
        Me.Line46.Height = 0.1880012!
        Me.Line46.Left = 5.687!
        Me.Line46.LineWeight = 0.0!
        Me.Line46.Name = "Line46"
        Me.Line46.Tag = ""
        Me.Line46.Top = 3.008!
        Me.Line46.Width = 0!
        Me.Line46.X1 = 5.687!
        Me.Line46.X2 = 5.687!
        Me.Line46.Y1 = 3.008!
        Me.Line46.Y2 = 3.196001!
        '
        'Line47
        '
        Me.Line47.Height = 0.1880012!
        Me.Line47.Left = 3.487!
        Me.Line47.LineWeight = 0.0!
        Me.Line47.Name = "Line47"
        Me.Line47.Tag = ""
        Me.Line47.Top = 3.008!
        Me.Line47.Width = 0!
        Me.Line47.X1 = 3.487!
        Me.Line47.X2 = 3.487!
        Me.Line47.Y1 = 3.008!
        Me.Line47.Y2 = 3.196001!
        '
        'Line48
        '
        Me.Line48.Height = 0.1880021!
        Me.Line48.Left = 3.98!
        Me.Line48.LineWeight = 0.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Tag = ""
        Me.Line48.Top = 3.008!
        Me.Line48.Width = 0!
        Me.Line48.X1 = 3.98!
        Me.Line48.X2 = 3.98!
        Me.Line48.Y1 = 3.008!
        Me.Line48.Y2 = 3.196002!
        '
        'Line49
        '
        Me.Line49.Height = 0.1880021!
        Me.Line49.Left = 4.584!
        Me.Line49.LineWeight = 0.0!
        Me.Line49.Name = "Line49"
        Me.Line49.Tag = ""
        Me.Line49.Top = 3.008!
        Me.Line49.Width = 0!
        Me.Line49.X1 = 4.584!
        Me.Line49.X2 = 4.584!
        Me.Line49.Y1 = 3.008!
        Me.Line49.Y2 = 3.196002!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.383!
        Me.Shape2.Left = 0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 2.813!
        Me.Shape2.Width = 8.002!
        '
        'Line498
        '
        Me.Line498.Height = 0.0004999638!
        Me.Line498.Left = 0!
        Me.Line498.LineWeight = 0.0!
        Me.Line498.Name = "Line498"
        Me.Line498.Tag = ""
        Me.Line498.Top = 2.345917!
        Me.Line498.Width = 7.971!
        Me.Line498.X1 = 0!
        Me.Line498.X2 = 7.971!
        Me.Line498.Y1 = 2.346417!
        Me.Line498.Y2 = 2.345917!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.604!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.04500008!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0!
        Me.LogoImage.Width = 0.969!
        '
        'ProgramIDFooter
        '
        Me.ProgramIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box665, Me.Label50, Me.Label37, Me.Label42, Me.Label35, Me.Label34, Me.Label33, Me.Shape6, Me.Shape7, Me.Label638, Me.Label639, Me.Label640, Me.Label641, Me.Line642, Me.Line643, Me.Line644, Me.Line645, Me.Line646, Me.Line647, Me.Line648, Me.Line649, Me.Label650, Me.Label651, Me.Label652, Me.Label653, Me.Label654, Me.Label658, Me.Label659, Me.Label660, Me.Line661, Me.Line662, Me.Line663, Me.Line664, Me.Label29, Me.Line27, Me.Line28, Me.Line29, Me.Line30, Me.Label30, Me.Label31, Me.Label32, Me.Line32, Me.Line31, Me.Label38, Me.Label39, Me.Label40, Me.Line33, Me.Label41, Me.Label43, Me.CheckBox1, Me.CheckBox2, Me.Label44, Me.TextBox23, Me.Label45, Me.TextBox24, Me.Label46, Me.TextBox25, Me.Label47, Me.TextBox26, Me.Label48, Me.TextBox27, Me.Label49, Me.TextBox28, Me.Specialist, Me.Label79, Me.Text86, Me.Barcode1, Me.Label51, Me.Line26, Me.Line1})
        Me.ProgramIDFooter.Height = 1.847333!
        Me.ProgramIDFooter.Name = "ProgramIDFooter"
        '
        'Label50
        '
        Me.Label50.Height = 0.1666667!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.037!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label50.Tag = ""
        Me.Label50.Text = "Federal"
        Me.Label50.Top = 1.227!
        Me.Label50.Width = 0.4171872!
        '
        'Label51
        '
        Me.Label51.Height = 0.1666667!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 7.288001!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label51.Tag = ""
        Me.Label51.Text = "$"
        Me.Label51.Top = 0.9590001!
        Me.Label51.Width = 0.1024575!
        '
        'Line26
        '
        Me.Line26.Height = 0.000377059!
        Me.Line26.Left = 7.421!
        Me.Line26.LineWeight = 0.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 1.084!
        Me.Line26.Width = 0.550458!
        Me.Line26.X1 = 7.421!
        Me.Line26.X2 = 7.971458!
        Me.Line26.Y1 = 1.084!
        Me.Line26.Y2 = 1.084377!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.227!
        Me.Line1.Width = 2.147!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 2.147!
        Me.Line1.Y1 = 1.227!
        Me.Line1.Y2 = 1.227!
        '
        'TimeSheetIDHeader
        '
        Me.TimeSheetIDHeader.DataField = "TimeSheetID"
        Me.TimeSheetIDHeader.Height = 0!
        Me.TimeSheetIDHeader.Name = "TimeSheetIDHeader"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0!
        Me.GroupFooter3.Name = "GroupFooter3"
        Me.GroupFooter3.Visible = False
        '
        'AttendanceSheetReport_GARBEMEX_DORROVO
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.15!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.15!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.01!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.TimeSheetIDHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.ProviderID)
        Me.Sections.Add(Me.ProgramID)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Text697, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalendarDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label639, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label640, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label641, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label651, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label652, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label653, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Specialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label469, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label468, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label470, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text456, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text461, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text454, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text459, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text452, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text457, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text450, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
