' Builds a landscape section report of child care cases, nested by family, child, care period
' start and program, with grand totals of distinct families and children in the report footer. The
' constructor builds every section and control in InitializeComponent. When the report runs,
' DataInitialize registers two calculated address fields. FetchData then fills them for each
' record and reformats the home phone before the group headers that bind to those fields print.
' The Detail section is hidden, so a record only appears through the group headers that break on
' it.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class SSAMonthlyChildCareReport
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "ActiveReports Designer generated code"
    ''' <summary>
    ''' Holds only the navy title label, so the title repeats at the top of every page.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Hidden and zero height. All visible output comes from the group headers, so each record only
    ''' feeds them.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Prints the run date on the left, a fixed "CARE" label in the middle and "Page X of Y" on the
    ''' right, under a 3-point silver rule.
    ''' </summary>
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' Hidden and zero height, so its agency and date boxes never print.
    ''' </summary>
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    ''' <summary>
    ''' Prints once, after the last record. It holds the two distinct-count totals and their labels
    ''' in a fixed 0.5 inch height.
    ''' </summary>
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' Grand total of distinct FamilyID values over the whole report. For example, three records
    ''' from two families show 2.
    ''' </summary>
    Friend WithEvents Text166 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label167 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Grand total of distinct CAREID values, one per child, whatever the number of schedules or
    ''' programs.
    ''' </summary>
    Friend WithEvents Text171 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The group breaks when FamilyID changes between consecutive records. The data must be ordered
    ''' by family, then CareID, then care period start, then Program, matching the nesting order in
    ''' Sections. Otherwise the same family or child header prints again.
    ''' </summary>
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Joins FamilyID, the primary last name and the primary first name. CanGrow is False and the
    ''' style is nowrap, so a long name is clipped at 2.213 inches and does not make the family
    ''' header taller.
    ''' </summary>
    Private WithEvents TextBox38 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Binds the calculated FamilyCityStateZip field, which holds nothing until FetchData fills it
    ''' for the current record.
    ''' </summary>
    Private WithEvents txtCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Zero height. It closes the FamilyID group because its place in Sections mirrors
    ''' FamilyIDHeader: headers run outer to inner, and footers run inner to outer.
    ''' </summary>
    Private WithEvents SSAMonthlyChildCareIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox45 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox47 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox50 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox52 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox55 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox56 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Binds FTFee. Like several boxes here, its OutputFormat is read from the resource file, so
    ''' the display format is changed in the resx entry rather than in code.
    ''' </summary>
    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Groups on CareID, so a child's age, dates, race, ethnicity and gender print once per child,
    ''' not once per schedule.
    ''' </summary>
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox67 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox69 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Zero-height footer that closes the CareID group.
    ''' </summary>
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Trims ChildLastName before joining it, so trailing padding does not sit before the comma.
    ''' Width is fixed at 2.5833 inches with nowrap, and longer text is clipped.
    ''' </summary>
    Private WithEvents ChildInfo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The program start and stop controls are declared among the family fields but added to this
    ''' section's AddRange, and they print here. CanGrow is False, so they must fit within its 1.625
    ''' inch height.
    ''' </summary>
    Private WithEvents ProgramIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Binds the same Program field that ProgramIDHeader breaks on, so it shows the program value
    ''' that started the group.
    ''' </summary>
    Private WithEvents TextBox81 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Zero-height footer that closes the Program group.
    ''' </summary>
    Private WithEvents ProgramIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Has no DataField and zero height. It only adds a KeepTogether level between the start date
    ''' and program groups.
    ''' </summary>
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label108 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label111 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label112 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox84 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox85 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Shows the care period start, the value StartDateHeader breaks on one level above this
    ''' section.
    ''' </summary>
    Private WithEvents TextBox87 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox88 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Hidden and zero height. It only pairs with ScheduleIDHeader so the Sections nesting stays
    ''' balanced.
    ''' </summary>
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line43 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDateHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Uses PageCount, so the total page count must be known before this box can be filled.
    ''' </summary>
    Private WithEvents txtPageNumber As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' Shows the time the report ran, not the data period, in M/d/yyyy h:mm tt form.
    ''' </summary>
    Private WithEvents txtPrintDate As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' Zero height with no controls, yet it breaks on CareperiodStart. When it breaks, the inner
    ''' groups break too. For example, one child with two care periods under the same program prints
    ''' the program block twice.
    ''' </summary>
    Private WithEvents StartDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Zero-height footer that closes the care period start group.
    ''' </summary>
    Private WithEvents StartDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label117 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label118 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Hidden. The child's CAREID is shown through the ChildInfo expression instead.
    ''' </summary>
    Private WithEvents ChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A static caption held in a TextBox. Its DataField is empty, so it prints Text unchanged for
    ''' every program group.
    ''' </summary>
    Private WithEvents Text690 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Binds the calculated ProviderCityStateZip field that FetchData sets.
    ''' </summary>
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
#End Region

    ''' <summary>
    ''' Only builds the layout. DataInitialize and FetchData are wired through Handles clauses and
    ''' fire later, when the report is run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Forwards to the base report. This class adds no state of its own to release.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Adds the two calculated fields before any record is read. FetchData writes to them by name,
    ''' and txtCityStateZip and TextBox9 bind to them, so the names must match exactly.
    ''' </summary>
    Private Sub SSAMonthlyChildCareReport_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        ' A calculated field starts with no value. Until FetchData assigns one for a record, a box
        ' bound to it prints blank.
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("FamilyCityStateZip")

    End Sub


    ''' <summary>
    ''' Runs once per fetched record, before the group headers for that record are printed. Each
    ''' header shows the values set here.
    ''' </summary>
    Private Sub rptSSAMonthlyChildCare_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' Runs for every record, but a header prints the values of the record that caused its
        ' break. So the provider line in ProgramIDHeader comes from the first record of each
        ' program group. An empty zip is turned into an empty string before FixCityStateZip is
        ' called, and city and state are passed through unchanged.
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Utilities.DefaultIfEmpty(Me.Fields("ProviderZipCode").Value, ""), True)
        ' The family line in FamilyIDHeader comes from the first record of each family. Later
        ' records of the same family recompute the value, but no family header prints for them.
        Me.Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("FamilyCity").Value, Me.Fields("FamilyState").Value, Utilities.DefaultIfEmpty(Me.Fields("FamilyZipCode").Value, ""), True)
        ' Overwrites HomePhone in place with its formatted form. TextBox10 binds to the same field
        ' name, so no separate calculated field is needed.
        Me.Fields("HomePhone").Value = Utilities.FormatField(Utilities.DefaultIfEmpty(Me.Fields("HomePhone").Value, Nothing), "PhoneNumber")
    End Sub


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SSAMonthlyChildCareReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.txtPageNumber = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.txtPrintDate = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtDateHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Text166 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text171 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.TextBox38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox45 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox47 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox52 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox55 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox56 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox50 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.SSAMonthlyChildCareIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox67 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox69 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ChildInfo = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label117 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ProgramIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label111 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label112 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox84 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox85 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox87 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox88 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Text690 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox81 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.StartDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.StartDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text690, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle})
        Me.PageHeader.Height = 0.3958!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.3541667!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: Navy; font-size: 20pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "SSA Monthly Child Care Report"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 8.167001!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Height = 0!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line44, Me.txtPageNumber, Me.txtPrintDate, Me.Label119})
        Me.PageFooter.Height = 0.3753333!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line44
        '
        Me.Line44.Height = 0!
        Me.Line44.Left = 0!
        Me.Line44.LineColor = System.Drawing.Color.Silver
        Me.Line44.LineWeight = 3.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 0.066!
        Me.Line44.Width = 10.0!
        Me.Line44.X1 = 0!
        Me.Line44.X2 = 10.0!
        Me.Line44.Y1 = 0.066!
        Me.Line44.Y2 = 0.066!
        '
        'txtPageNumber
        '
        Me.txtPageNumber.FormatString = "Page {PageNumber} of {PageCount}"
        Me.txtPageNumber.Height = 0.2!
        Me.txtPageNumber.Left = 6.312!
        Me.txtPageNumber.Name = "txtPageNumber"
        Me.txtPageNumber.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Times New Roman; color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align: right"
        Me.txtPageNumber.Top = 0.167!
        Me.txtPageNumber.Width = 3.563!
        '
        'txtPrintDate
        '
        Me.txtPrintDate.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.txtPrintDate.Height = 0.2!
        Me.txtPrintDate.Left = 0!
        Me.txtPrintDate.Name = "txtPrintDate"
        Me.txtPrintDate.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Times New Roman; color: Black; font-size: 8pt; font-style: italic; font-weight: normal"
        Me.txtPrintDate.Top = 0.167!
        Me.txtPrintDate.Width = 4.562!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.622!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Times New Roman; color: Black; font-size: 9pt; font-style: italic; font-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.185!
        Me.Label119.Width = 0.7565833!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line43, Me.TextBox18, Me.txtDateHeader})
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Visible = False
        '
        'Line43
        '
        Me.Line43.Height = 0!
        Me.Line43.Left = 0!
        Me.Line43.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line43.LineWeight = 2.0!
        Me.Line43.Name = "Line43"
        Me.Line43.Tag = ""
        Me.Line43.Top = 0.61!
        Me.Line43.Width = 10.0!
        Me.Line43.X1 = 0!
        Me.Line43.X2 = 10.0!
        Me.Line43.Y1 = 0.61!
        Me.Line43.Y2 = 0.61!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "AgencyHeader"
        Me.TextBox18.Height = 0.285!
        Me.TextBox18.Left = 3.562!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "font-size: 14pt; font-weight: bold; text-align: right; white-space: inherit"
        Me.TextBox18.Text = Nothing
        Me.TextBox18.Top = 0!
        Me.TextBox18.Visible = False
        Me.TextBox18.Width = 6.250999!
        '
        'txtDateHeader
        '
        Me.txtDateHeader.Height = 0.25!
        Me.txtDateHeader.Left = 3.562!
        Me.txtDateHeader.Name = "txtDateHeader"
        Me.txtDateHeader.OutputFormat = resources.GetString("txtDateHeader.OutputFormat")
        Me.txtDateHeader.Style = "font-size: 14pt; font-weight: bold; text-align: right"
        Me.txtDateHeader.Text = Nothing
        Me.txtDateHeader.Top = 0.315!
        Me.txtDateHeader.Visible = False
        Me.txtDateHeader.Width = 6.250999!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text166, Me.Label167, Me.Text171, Me.Label172})
        Me.ReportFooter.Height = 0.5!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Text166
        '
        Me.Text166.CanGrow = False
        Me.Text166.DataField = "FamilyID"
        Me.Text166.DistinctField = "FamilyID"
        Me.Text166.Height = 0.2083333!
        Me.Text166.Left = 9.166667!
        Me.Text166.Name = "Text166"
        Me.Text166.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Text166.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.Text166.SummaryGroup = "FamilyIDHeader"
        Me.Text166.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text166.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text166.Tag = ""
        Me.Text166.Text = Nothing
        Me.Text166.Top = 0.04166667!
        Me.Text166.Width = 0.7916667!
        '
        'Label167
        '
        Me.Label167.Height = 0.2083333!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 7.031!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Times New Roman; color: Navy; font-size: 11pt; font-style: italic; font-weight: bold; text-align: left"
        Me.Label167.Tag = ""
        Me.Label167.Text = "Total Families:"
        Me.Label167.Top = 0.04166667!
        Me.Label167.Width = 1.916917!
        '
        'Text171
        '
        Me.Text171.CanGrow = False
        Me.Text171.DataField = "CAREID"
        Me.Text171.DistinctField = "CAREID"
        Me.Text171.Height = 0.2083333!
        Me.Text171.Left = 9.166667!
        Me.Text171.Name = "Text171"
        Me.Text171.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Text171.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.Text171.SummaryGroup = "ChildIDHeader"
        Me.Text171.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text171.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text171.Tag = ""
        Me.Text171.Text = Nothing
        Me.Text171.Top = 0.2916667!
        Me.Text171.Width = 0.7916667!
        '
        'Label172
        '
        Me.Label172.Height = 0.2083333!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 7.031!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Times New Roman; color: Navy; font-size: 11pt; font-style: italic; font-weight: bold; text-align: left"
        Me.Label172.Tag = ""
        Me.Label172.Text = "Total Children:"
        Me.Label172.Top = 0.2916667!
        Me.Label172.Width = 1.916917!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.BackColor = System.Drawing.Color.Silver
        Me.FamilyIDHeader.CanGrow = False
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox38, Me.TextBox39, Me.txtCityStateZip, Me.Label66, Me.Label70, Me.TextBox45, Me.TextBox47, Me.Label76, Me.Label79, Me.TextBox52, Me.TextBox55, Me.Label80, Me.Label82, Me.Label83, Me.TextBox56, Me.txtFullTimeFee, Me.txtPartTimeFee, Me.Label1, Me.TextBox1, Me.Label3, Me.TextBox8, Me.TextBox10})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 1.010383!
        Me.FamilyIDHeader.KeepTogether = True
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = False
        Me.TextBox38.DataField = "=FamilyID + "" -  "" + PrimaryLastName + "", "" + PrimaryFirstName"
        Me.TextBox38.Height = 0.1666667!
        Me.TextBox38.Left = 0.042!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: Silver; color: Black; font-size: 8pt; font-weight: bold; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox38.Tag = ""
        Me.TextBox38.Text = "=FamilyID + "" -  "" + PrimaryLastName + "", "" + PrimaryFirstName"
        Me.TextBox38.Top = 0.083!
        Me.TextBox38.Width = 2.213!
        '
        'TextBox39
        '
        Me.TextBox39.DataField = "FamilyAddress1"
        Me.TextBox39.Height = 0.1666667!
        Me.TextBox39.Left = 0.625!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox39.Tag = "Source=FamilyAddress"
        Me.TextBox39.Text = "FamilyAddress1"
        Me.TextBox39.Top = 0.302!
        Me.TextBox39.Width = 1.63!
        '
        'txtCityStateZip
        '
        Me.txtCityStateZip.CanGrow = False
        Me.txtCityStateZip.DataField = "FamilyCityStateZip"
        Me.txtCityStateZip.DistinctField = ""
        Me.txtCityStateZip.Height = 0.1666667!
        Me.txtCityStateZip.Left = 0.625!
        Me.txtCityStateZip.Name = "txtCityStateZip"
        Me.txtCityStateZip.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtCityStateZip.SummaryGroup = ""
        Me.txtCityStateZip.Tag = ""
        Me.txtCityStateZip.Text = Nothing
        Me.txtCityStateZip.Top = 0.531!
        Me.txtCityStateZip.Width = 1.63!
        '
        'Label66
        '
        Me.Label66.Height = 0.17!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 2.324!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-size: 8pt; font-weight: bold"
        Me.Label66.Text = "Single Parent:"
        Me.Label66.Top = 0.312!
        Me.Label66.Width = 1.274!
        '
        'Label70
        '
        Me.Label70.Height = 0.17!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 2.324!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-size: 8pt; font-weight: bold"
        Me.Label70.Text = "Native Language:"
        Me.Label70.Top = 0.5476667!
        Me.Label70.Width = 1.274!
        '
        'TextBox45
        '
        Me.TextBox45.DataField = "SingleParent"
        Me.TextBox45.Height = 0.1666667!
        Me.TextBox45.Left = 3.598!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox45.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox45.Text = "SingleParent"
        Me.TextBox45.Top = 0.3020003!
        Me.TextBox45.Width = 1.17!
        '
        'TextBox47
        '
        Me.TextBox47.CanGrow = False
        Me.TextBox47.DataField = "FamilyLanguage"
        Me.TextBox47.Height = 0.1666667!
        Me.TextBox47.Left = 3.598!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox47.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox47.Text = "PrimaryNativeLanguage"
        Me.TextBox47.Top = 0.531!
        Me.TextBox47.Width = 1.17!
        '
        'Label76
        '
        Me.Label76.Height = 0.17!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 5.151!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-size: 8pt; font-weight: bold"
        Me.Label76.Text = "Term Date:"
        Me.Label76.Top = 0.528!
        Me.Label76.Width = 0.8049999!
        '
        'Label79
        '
        Me.Label79.Height = 0.17!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 7.505001!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-size: 8pt; font-weight: bold"
        Me.Label79.Text = "Family Income:"
        Me.Label79.Top = 0.2493331!
        Me.Label79.Width = 1.43!
        '
        'TextBox52
        '
        Me.TextBox52.CanGrow = False
        Me.TextBox52.DataField = "FamilyTermDate"
        Me.TextBox52.Height = 0.1666667!
        Me.TextBox52.Left = 6.044!
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.OutputFormat = resources.GetString("TextBox52.OutputFormat")
        Me.TextBox52.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox52.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox52.Text = "Familytermdate"
        Me.TextBox52.Top = 0.528!
        Me.TextBox52.Width = 1.173!
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = False
        Me.TextBox55.DataField = "FamilyMonthlyIncome"
        Me.TextBox55.Height = 0.1666667!
        Me.TextBox55.Left = 8.656!
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.OutputFormat = resources.GetString("TextBox55.OutputFormat")
        Me.TextBox55.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox55.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox55.Text = "Familyincome"
        Me.TextBox55.Top = 0.285!
        Me.TextBox55.Width = 1.344!
        '
        'Label80
        '
        Me.Label80.Height = 0.17!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 5.151!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-size: 8pt; font-weight: bold"
        Me.Label80.Text = "Size:"
        Me.Label80.Top = 0.312!
        Me.Label80.Width = 0.4280001!
        '
        'Label82
        '
        Me.Label82.Height = 0.17!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 7.518!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-size: 8pt; font-weight: bold"
        Me.Label82.Text = "Full Time Fee:"
        Me.Label82.Top = 0.531!
        Me.Label82.Width = 1.138!
        '
        'Label83
        '
        Me.Label83.Height = 0.17!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 7.518!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-size: 8pt; font-weight: bold"
        Me.Label83.Text = "Part Time Fee:"
        Me.Label83.Top = 0.754!
        Me.Label83.Width = 1.138!
        '
        'TextBox56
        '
        Me.TextBox56.CanGrow = False
        Me.TextBox56.DataField = "FamilySize"
        Me.TextBox56.Height = 0.1666667!
        Me.TextBox56.Left = 6.023!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.OutputFormat = resources.GetString("TextBox56.OutputFormat")
        Me.TextBox56.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox56.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox56.Text = "Familysize"
        Me.TextBox56.Top = 0.312!
        Me.TextBox56.Width = 1.193999!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.CanGrow = False
        Me.txtFullTimeFee.DataField = "FTFee"
        Me.txtFullTimeFee.DistinctField = ""
        Me.txtFullTimeFee.Height = 0.1666667!
        Me.txtFullTimeFee.Left = 8.656!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = resources.GetString("txtFullTimeFee.OutputFormat")
        Me.txtFullTimeFee.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFullTimeFee.SummaryGroup = ""
        Me.txtFullTimeFee.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.txtFullTimeFee.Text = "CurrentFullTimeFee"
        Me.txtFullTimeFee.Top = 0.531!
        Me.txtFullTimeFee.Width = 1.344!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.CanGrow = False
        Me.txtPartTimeFee.DataField = "PTFee"
        Me.txtPartTimeFee.DistinctField = ""
        Me.txtPartTimeFee.Height = 0.1666667!
        Me.txtPartTimeFee.Left = 8.656!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = resources.GetString("txtPartTimeFee.OutputFormat")
        Me.txtPartTimeFee.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtPartTimeFee.SummaryGroup = ""
        Me.txtPartTimeFee.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.txtPartTimeFee.Text = "CurrentPartTime"
        Me.txtPartTimeFee.Top = 0.763!
        Me.txtPartTimeFee.Width = 1.344!
        '
        'Label1
        '
        Me.Label1.Height = 0.17!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.151!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 8pt; font-weight: bold"
        Me.Label1.Text = "Term Reason:"
        Me.Label1.Top = 0.763!
        Me.Label1.Width = 0.8049999!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "FamilyTerminationReason"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 6.023!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : : Arial; background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox1.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox1.Text = "FamilyTerm Reason"
        Me.TextBox1.Top = 0.766!
        Me.TextBox1.Width = 1.194!
        '
        'Label3
        '
        Me.Label3.Height = 0.17!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.324!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 8pt; font-weight: bold"
        Me.Label3.Text = "Need Status:"
        Me.Label3.Top = 0.763!
        Me.Label3.Width = 0.8049999!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "NeedStatus"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 3.598!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : : : Arial; background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox8.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox8.Text = "NeedStatus"
        Me.TextBox8.Top = 0.763!
        Me.TextBox8.Width = 1.213001!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "HomePhone"
        Me.TextBox10.DistinctField = ""
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 0.625!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : : Arial; background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox10.SummaryGroup = ""
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = Nothing
        Me.TextBox10.Top = 0.7586666!
        Me.TextBox10.Width = 1.63!
        '
        'Label74
        '
        Me.Label74.Height = 0.17!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 5.445!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-size: 8pt; font-weight: bold"
        Me.Label74.Text = "Program Start:"
        Me.Label74.Top = 1.098!
        Me.Label74.Width = 1.178!
        '
        'TextBox50
        '
        Me.TextBox50.CanGrow = False
        Me.TextBox50.DataField = "CasestartDate"
        Me.TextBox50.Height = 0.166!
        Me.TextBox50.Left = 6.715!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.OutputFormat = resources.GetString("TextBox50.OutputFormat")
        Me.TextBox50.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox50.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox50.Text = "CertstartDate"
        Me.TextBox50.Top = 1.102!
        Me.TextBox50.Width = 1.173!
        '
        'Label6
        '
        Me.Label6.Height = 0.17!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.466001!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 8pt; font-weight: bold"
        Me.Label6.Text = "Program Stop:"
        Me.Label6.Top = 1.364!
        Me.Label6.Width = 1.157!
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        Me.TextBox13.DataField = "CasetermDate"
        Me.TextBox13.Height = 0.166!
        Me.TextBox13.Left = 6.715!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : : Arial; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox13.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox13.Text = "CertstartDate"
        Me.TextBox13.Top = 1.372!
        Me.TextBox13.Width = 1.173!
        '
        'SSAMonthlyChildCareIDFooter
        '
        Me.SSAMonthlyChildCareIDFooter.Height = 0!
        Me.SSAMonthlyChildCareIDFooter.Name = "SSAMonthlyChildCareIDFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.CanShrink = True
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label94, Me.TextBox67, Me.Label96, Me.TextBox69, Me.ChildInfo, Me.Label117, Me.Label118, Me.TextBox4, Me.TextBox5, Me.ChildID, Me.Line3, Me.Label4, Me.TextBox11, Me.Label5, Me.TextBox12, Me.Label7, Me.TextBox14})
        Me.ChildIDHeader.DataField = "CareID"
        Me.ChildIDHeader.Height = 1.093784!
        Me.ChildIDHeader.KeepTogether = True
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'Label94
        '
        Me.Label94.Height = 0.17!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 2.733!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-size: 8pt; font-weight: bold"
        Me.Label94.Text = "Child Age:"
        Me.Label94.Top = 0.171!
        Me.Label94.Width = 1.254!
        '
        'TextBox67
        '
        Me.TextBox67.CanGrow = False
        Me.TextBox67.DataField = "Childage"
        Me.TextBox67.Height = 0.1666667!
        Me.TextBox67.Left = 3.987!
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox67.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox67.Text = "Childage"
        Me.TextBox67.Top = 0.167!
        Me.TextBox67.Width = 1.058999!
        '
        'Label96
        '
        Me.Label96.Height = 0.17!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 5.977!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "font-size: 8pt; font-weight: bold"
        Me.Label96.Text = "Child Term Reason:"
        Me.Label96.Top = 0.174!
        Me.Label96.Width = 1.43!
        '
        'TextBox69
        '
        Me.TextBox69.CanGrow = False
        Me.TextBox69.DataField = "ChildTerminationReason"
        Me.TextBox69.Height = 0.1666667!
        Me.TextBox69.Left = 7.134!
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.OutputFormat = resources.GetString("TextBox69.OutputFormat")
        Me.TextBox69.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox69.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox69.Text = "Childtermdate"
        Me.TextBox69.Top = 0.1743335!
        Me.TextBox69.Width = 2.58!
        '
        'ChildInfo
        '
        Me.ChildInfo.CanGrow = False
        Me.ChildInfo.DataField = "=CAREID + "" - "" + ChildLastName.Trim() + "", "" + ChildFirstName"
        Me.ChildInfo.Height = 0.1667!
        Me.ChildInfo.Left = 0.154!
        Me.ChildInfo.Name = "ChildInfo"
        Me.ChildInfo.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.ChildInfo.Tag = ""
        Me.ChildInfo.Text = "=CAREID + "" - "" + ChildLastName.Trim() + "", "" + ChildFirstName"
        Me.ChildInfo.Top = 3.799796E-07!
        Me.ChildInfo.Width = 2.5833!
        '
        'Label117
        '
        Me.Label117.Height = 0.17!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 2.729!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "font-size: 8pt; font-weight: bold"
        Me.Label117.Text = "Race:"
        Me.Label117.Top = 0.684!
        Me.Label117.Width = 1.43!
        '
        'Label118
        '
        Me.Label118.Height = 0.17!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 2.741!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "font-size: 8pt; font-weight: bold"
        Me.Label118.Text = "Ethnicity:"
        Me.Label118.Top = 0.8540003!
        Me.Label118.Width = 1.246!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "ChildEthnicity"
        Me.TextBox4.Height = 0.1667!
        Me.TextBox4.Left = 3.991!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "ChildEthnicity"
        Me.TextBox4.Top = 0.8570001!
        Me.TextBox4.Width = 1.86!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "Race"
        Me.TextBox5.Height = 0.1667!
        Me.TextBox5.Left = 3.979!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "ChildRace"
        Me.TextBox5.Top = 0.684!
        Me.TextBox5.Width = 1.864!
        '
        'ChildID
        '
        Me.ChildID.CanGrow = False
        Me.ChildID.DataField = "CAREID"
        Me.ChildID.Height = 0.1666667!
        Me.ChildID.Left = 0.9040002!
        Me.ChildID.Name = "ChildID"
        Me.ChildID.OutputFormat = resources.GetString("ChildID.OutputFormat")
        Me.ChildID.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.ChildID.Tag = ""
        Me.ChildID.Text = "ChildID"
        Me.ChildID.Top = 0.1670004!
        Me.ChildID.Visible = False
        Me.ChildID.Width = 1.0!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.167!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0!
        Me.Line3.Width = 9.7433!
        Me.Line3.X1 = 0.167!
        Me.Line3.X2 = 9.9103!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 0!
        '
        'Label4
        '
        Me.Label4.Height = 0.17!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.729!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 8pt; font-weight: bold"
        Me.Label4.Text = "Birth Date:"
        Me.Label4.Top = 0.344!
        Me.Label4.Width = 1.243!
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = False
        Me.TextBox11.DataField = "BirthDate"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 3.976!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox11.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox11.Text = "Startdate"
        Me.TextBox11.Top = 0.347!
        Me.TextBox11.Width = 1.0!
        '
        'Label5
        '
        Me.Label5.Height = 0.17!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.977001!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 8pt; font-weight: bold"
        Me.Label5.Text = "Term Date:"
        Me.Label5.Top = 0.347!
        Me.Label5.Width = 1.157!
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        Me.TextBox12.DataField = "ChildTermDate"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 7.134!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox12.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox12.Text = "Startdate"
        Me.TextBox12.Top = 0.35!
        Me.TextBox12.Width = 1.0!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'ProgramIDHeader
        '
        Me.ProgramIDHeader.CanGrow = False
        Me.ProgramIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label108, Me.Label109, Me.Label110, Me.Label111, Me.Label112, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.Line2, Me.Text690, Me.TextBox2, Me.TextBox3, Me.TextBox6, Me.Label2, Me.TextBox7, Me.TextBox9, Me.Label74, Me.TextBox50, Me.Label6, Me.TextBox13, Me.TextBox81, Me.Label105})
        Me.ProgramIDHeader.DataField = "Program"
        Me.ProgramIDHeader.Height = 1.625!
        Me.ProgramIDHeader.KeepTogether = True
        Me.ProgramIDHeader.Name = "ProgramIDHeader"
        '
        'Label108
        '
        Me.Label108.Height = 0.1667!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 5.445!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "font-size: 8pt; font-weight: bold"
        Me.Label108.Text = "Provider:"
        Me.Label108.Top = 0.0833!
        Me.Label108.Width = 0.5417!
        '
        'Label109
        '
        Me.Label109.Height = 0.1667!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 5.445!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "font-size: 8pt; font-weight: bold"
        Me.Label109.Text = "Provider ID:"
        Me.Label109.Top = 0.25!
        Me.Label109.Width = 0.6875!
        '
        'Label110
        '
        Me.Label110.Height = 0.1667!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 5.445!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "font-size: 8pt; font-weight: bold"
        Me.Label110.Text = "Provider Type:"
        Me.Label110.Top = 0.4167!
        Me.Label110.Width = 0.8333!
        '
        'Label111
        '
        Me.Label111.Height = 0.17!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 2.612!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "font-size: 8pt; font-weight: bold"
        Me.Label111.Text = "Schedule Start:"
        Me.Label111.Top = 0.08000001!
        Me.Label111.Width = 1.0!
        '
        'Label112
        '
        Me.Label112.Height = 0.17!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 2.612!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "font-size: 8pt; font-weight: bold"
        Me.Label112.Text = "Schedule Stop:"
        Me.Label112.Top = 0.2467!
        Me.Label112.Width = 1.0!
        '
        'TextBox84
        '
        Me.TextBox84.DataField = "ProviderName"
        Me.TextBox84.Height = 0.1666667!
        Me.TextBox84.Left = 6.715!
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox84.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox84.Text = "Provider"
        Me.TextBox84.Top = 0.0833!
        Me.TextBox84.Width = 2.667!
        '
        'TextBox85
        '
        Me.TextBox85.CanGrow = False
        Me.TextBox85.DataField = "ProviderID"
        Me.TextBox85.Height = 0.1667!
        Me.TextBox85.Left = 6.715!
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox85.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox85.Text = "ProviderID"
        Me.TextBox85.Top = 0.25!
        Me.TextBox85.Width = 2.667!
        '
        'TextBox86
        '
        Me.TextBox86.CanGrow = False
        Me.TextBox86.DataField = "ProviderType"
        Me.TextBox86.Height = 0.1666667!
        Me.TextBox86.Left = 6.715!
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox86.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox86.Text = "ProviderType"
        Me.TextBox86.Top = 0.4167!
        Me.TextBox86.Width = 3.063399!
        '
        'TextBox87
        '
        Me.TextBox87.CanGrow = False
        Me.TextBox87.DataField = "careperiodstart"
        Me.TextBox87.Height = 0.1666667!
        Me.TextBox87.Left = 3.987!
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.OutputFormat = resources.GetString("TextBox87.OutputFormat")
        Me.TextBox87.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox87.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox87.Text = "Startdate"
        Me.TextBox87.Top = 0.083!
        Me.TextBox87.Width = 1.0!
        '
        'TextBox88
        '
        Me.TextBox88.CanGrow = False
        Me.TextBox88.DataField = "careperiodend"
        Me.TextBox88.Height = 0.1666667!
        Me.TextBox88.Left = 3.987!
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.OutputFormat = resources.GetString("TextBox88.OutputFormat")
        Me.TextBox88.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox88.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox88.Text = "StopDate"
        Me.TextBox88.Top = 0.2497!
        Me.TextBox88.Width = 1.0!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 2.553!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0!
        Me.Line2.Width = 7.177!
        Me.Line2.X1 = 2.553!
        Me.Line2.X2 = 9.73!
        Me.Line2.Y1 = 0!
        Me.Line2.Y2 = 0!
        '
        'Text690
        '
        Me.Text690.DataField = ""
        Me.Text690.Height = 0.167!
        Me.Text690.Left = 2.612!
        Me.Text690.Name = "Text690"
        Me.Text690.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Text690.Tag = ""
        Me.Text690.Text = "Max Reg. Weekly Hours"
        Me.Text690.Top = 0.469!
        Me.Text690.Width = 1.323!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = ""
        Me.TextBox2.Height = 0.167!
        Me.TextBox2.Left = 2.612!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Max Vac. Weekly Hours"
        Me.TextBox2.Top = 0.708!
        Me.TextBox2.Width = 1.323!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "carehoursregular"
        Me.TextBox3.Height = 0.1667!
        Me.TextBox3.Left = 3.987!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox3.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox3.Text = "carehoursregular"
        Me.TextBox3.Top = 0.469!
        Me.TextBox3.Width = 1.0!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "carehoursvacation"
        Me.TextBox6.Height = 0.1667!
        Me.TextBox6.Left = 3.987!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox6.Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox6.Text = "carehoursvacation"
        Me.TextBox6.Top = 0.708!
        Me.TextBox6.Width = 1.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.1667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.445!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8pt; font-weight: bold"
        Me.Label2.Text = "Provider Address:"
        Me.Label2.Top = 0.636!
        Me.Label2.Width = 1.166!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "ProviderAddress1"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 6.715!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : : Arial; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox7.Tag = "Source=FamilyAddress"
        Me.TextBox7.Text = "ProviderAddress1"
        Me.TextBox7.Top = 0.646!
        Me.TextBox7.Width = 3.105!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "ProviderCityStateZip"
        Me.TextBox9.DistinctField = ""
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 6.715!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : : Arial; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox9.SummaryGroup = ""
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = Nothing
        Me.TextBox9.Top = 0.8750001!
        Me.TextBox9.Width = 3.105!
        '
        'TextBox81
        '
        Me.TextBox81.DataField = "Program"
        Me.TextBox81.Height = 0.1666667!
        Me.TextBox81.Left = 3.477!
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox81.Tag = ""
        Me.TextBox81.Text = "Programname"
        Me.TextBox81.Top = 1.093!
        Me.TextBox81.Width = 1.625!
        '
        'Label105
        '
        Me.Label105.Height = 0.1667!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 2.5603!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "font-size: 8pt; font-weight: bold"
        Me.Label105.Text = "Program Name:"
        Me.Label105.Top = 1.093!
        Me.Label105.Width = 0.9167!
        '
        'ProgramIDFooter
        '
        Me.ProgramIDFooter.Height = 0!
        Me.ProgramIDFooter.Name = "ProgramIDFooter"
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.Height = 0!
        Me.ScheduleIDHeader.KeepTogether = True
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Height = 0!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        Me.ScheduleIDFooter.Visible = False
        '
        'StartDateHeader
        '
        Me.StartDateHeader.DataField = "CareperiodStart"
        Me.StartDateHeader.Height = 0!
        Me.StartDateHeader.Name = "StartDateHeader"
        '
        'StartDateFooter
        '
        Me.StartDateFooter.Height = 0!
        Me.StartDateFooter.Name = "StartDateFooter"
        '
        'Label7
        '
        Me.Label7.Height = 0.17!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.729001!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 8pt; font-weight: bold"
        Me.Label7.Text = "Gender:"
        Me.Label7.Top = 0.5140001!
        Me.Label7.Width = 1.43!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "ChildGender"
        Me.TextBox14.Height = 0.1667!
        Me.TextBox14.Left = 3.968!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : : Arial; background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "ChildGender"
        Me.TextBox14.Top = 0.517!
        Me.TextBox14.Width = 1.864!
        '
        'SSAMonthlyChildCareReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.108!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.StartDateHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.StartDateFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.SSAMonthlyChildCareIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-SSAMonthlyChildCare: : : : : : : : : : : Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-SSAMonthlyChildCare: : : : : : : : : : : Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text690, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
