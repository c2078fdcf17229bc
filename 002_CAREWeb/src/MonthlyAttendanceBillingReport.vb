''' <summary>
''' The designer regenerates InitializeComponent, so hand edits made there may be overwritten when
''' the layout is saved again.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class MonthlyAttendanceBillingReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'Required by the designer
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' The Detail row cannot grow past 0.2083 in, so every row matches the height of its cell boxes
    ''' and longer text is clipped.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Prints in every page's bottom 0.2 in. The run time sits at the left, the "CARE" label
    ''' Label119 in the middle, and "Page N of M" at the right.
    ''' </summary>
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' These cell boxes line up with Shape1 to Shape5 in the column header: 0.0417 + 1.0 + 3 ×
    ''' 0.8333 + 4.4167 = 7.9583 in, within the 8.0 in print width.
    ''' </summary>
    Friend WithEvents Box329 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box330 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box331 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box332 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box333 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' Binds CalendarDay. Each detail text box sits 0.0417 in inside its cell box and 0.0208 in
    ''' down, and is 0.1667 in tall. For Box330 that gives a left of 1.0417 + 0.0417 = 1.0833 and a
    ''' width of 0.8333 − 2 × 0.0417 = 0.75. The 0.0208 + 0.1667 + 0.0208 ≈ 0.2083 in fits the fixed
    ''' Detail height.
    ''' </summary>
    Friend WithEvents txtDayofMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTimeIn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTimeOut As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtNumberofHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Has no DataField and no text, so the Comments cell prints empty on each detail row.
    ''' </summary>
    Friend WithEvents txtComments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The report header and footer are zero height and cannot grow, so they print nothing.
    ''' </summary>
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' Has no DataField and a Nothing text in the designer, so nothing shown here fills it.
    ''' </summary>
    Friend WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label291 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Breaks on ChildID and is 1.0005 in tall. The column caption row starts at 0.7922 in, and
    ''' 0.7922 + 0.2083 ≈ 1.0005, so the captions end flush with the header's bottom edge.
    ''' </summary>
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' TextBox1 and Label1 are hidden; the classroom name prints in ClassroomIDHeader instead.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Shows the MonthOf field on the first header line, beside "Month of:".
    ''' </summary>
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' No-wrap style means a ChildName longer than 2.428 in is clipped, not wrapped onto a second
    ''' line.
    ''' </summary>
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This footer starts a new page after each child's totals, which it reads from the TotalDays
    ''' and TotalMonthlyHours fields.
    ''' </summary>
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Breaks on ClassroomID and prints the Classroom name in bold. No height is set here, so the
    ''' section keeps its default height.
    ''' </summary>
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape5 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' TextBox4 to TextBox8 hold fixed caption text, each placed 0.0417 in inside its Shape1 to
    ''' Shape5 box, just like the detail cells.
    ''' </summary>
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Has no summary settings, so it shows TotalDays as the data row supplies it.
    ''' </summary>
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Formats the report run time as M/d/yyyy h:mm tt, with a 12-hour clock and AM/PM.
    ''' </summary>
    Private WithEvents txtPrintDate As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' {PageCount} needs the whole report laid out before page totals are known.
    ''' </summary>
    Private WithEvents txtPageNumber As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' These zero-height groups print nothing and only mark breaks. A group breaks whenever its
    ''' field changes, so rows must arrive sorted by year, month, child name, classroom, classroom
    ''' ID and child ID.
    ''' </summary>
    Private WithEvents YearPartHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents YearPartFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents MonthPartHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents MonthPartFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassroomHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassroomFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Spans 3.62 to 4.38 in, which keeps it clear of the page-number box starting at 4.437 in.
    ''' </summary>
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' InitializeComponent builds every section and binds the OLE DB source and query. The order of
    ''' its Sections.Add calls nests the groups, outermost to innermost: year, month, child name,
    ''' classroom, classroom ID, child ID. It also sets 0.25 in side margins, so 8.5 − 0.5 = 8.0 in
    ''' of print width.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Frees nothing of its own and passes disposal straight to the base report.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MonthlyAttendanceBillingReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label291 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box329 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box330 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box331 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box332 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box333 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtDayofMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTimeIn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTimeOut = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNumberofHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtComments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.txtPrintDate = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.txtPageNumber = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.YearPartHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.YearPartFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.MonthPartHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.MonthPartFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassroomHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassroomFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDayofMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumberofHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAgencyName, Me.Label291})
        Me.PageHeader.Height = 0.875!
        Me.PageHeader.Name = "PageHeader"
        '
        'txtAgencyName
        '
        Me.txtAgencyName.Height = 0.3333333!
        Me.txtAgencyName.Left = 0.04166667!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 18pt; font-weight: bold; text-align: center"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = Nothing
        Me.txtAgencyName.Top = 0!
        Me.txtAgencyName.Width = 7.916667!
        '
        'Label291
        '
        Me.Label291.Height = 0.3333333!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 0.04166667!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "color: Black; font-size: 18pt; font-weight: bold; text-align: center"
        Me.Label291.Tag = ""
        Me.Label291.Text = "Monthly Attendance Billing Form"
        Me.Label291.Top = 0.375!
        Me.Label291.Width = 7.916667!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box329, Me.Box330, Me.Box331, Me.Box332, Me.Box333, Me.txtDayofMonth, Me.txtTimeIn, Me.txtTimeOut, Me.txtNumberofHours, Me.txtComments})
        Me.Detail.Height = 0.2083333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Box329
        '
        Me.Box329.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box329.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box329.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box329.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box329.Height = 0.2083333!
        Me.Box329.Left = 0.04166667!
        Me.Box329.Name = "Box329"
        Me.Box329.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box329.Tag = ""
        Me.Box329.Top = 0!
        Me.Box329.Width = 1.0!
        '
        'Box330
        '
        Me.Box330.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box330.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box330.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box330.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box330.Height = 0.2083333!
        Me.Box330.Left = 1.041667!
        Me.Box330.Name = "Box330"
        Me.Box330.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box330.Tag = ""
        Me.Box330.Top = 0!
        Me.Box330.Width = 0.8333333!
        '
        'Box331
        '
        Me.Box331.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box331.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box331.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box331.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box331.Height = 0.2083333!
        Me.Box331.Left = 1.875!
        Me.Box331.Name = "Box331"
        Me.Box331.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box331.Tag = ""
        Me.Box331.Top = 0!
        Me.Box331.Width = 0.8333333!
        '
        'Box332
        '
        Me.Box332.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box332.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box332.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box332.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box332.Height = 0.2083333!
        Me.Box332.Left = 2.708333!
        Me.Box332.Name = "Box332"
        Me.Box332.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box332.Tag = ""
        Me.Box332.Top = 0!
        Me.Box332.Width = 0.8333333!
        '
        'Box333
        '
        Me.Box333.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box333.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box333.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box333.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box333.Height = 0.2083333!
        Me.Box333.Left = 3.541667!
        Me.Box333.Name = "Box333"
        Me.Box333.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box333.Tag = ""
        Me.Box333.Top = 0!
        Me.Box333.Width = 4.416667!
        '
        'txtDayofMonth
        '
        Me.txtDayofMonth.DataField = "CalendarDay"
        Me.txtDayofMonth.Height = 0.1666667!
        Me.txtDayofMonth.Left = 0.08333334!
        Me.txtDayofMonth.Name = "txtDayofMonth"
        Me.txtDayofMonth.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtDayofMonth.Tag = ""
        Me.txtDayofMonth.Text = "CalendarDay"
        Me.txtDayofMonth.Top = 0.02083333!
        Me.txtDayofMonth.Width = 0.9166667!
        '
        'txtTimeIn
        '
        Me.txtTimeIn.DataField = "TimeIn"
        Me.txtTimeIn.Height = 0.1666667!
        Me.txtTimeIn.Left = 1.083333!
        Me.txtTimeIn.Name = "txtTimeIn"
        Me.txtTimeIn.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtTimeIn.Tag = ""
        Me.txtTimeIn.Text = "TimeIn"
        Me.txtTimeIn.Top = 0.02083333!
        Me.txtTimeIn.Width = 0.75!
        '
        'txtTimeOut
        '
        Me.txtTimeOut.DataField = "TimeOut"
        Me.txtTimeOut.Height = 0.1666667!
        Me.txtTimeOut.Left = 1.916667!
        Me.txtTimeOut.Name = "txtTimeOut"
        Me.txtTimeOut.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtTimeOut.Tag = ""
        Me.txtTimeOut.Text = "TimeOut"
        Me.txtTimeOut.Top = 0.02083333!
        Me.txtTimeOut.Width = 0.75!
        '
        'txtNumberofHours
        '
        Me.txtNumberofHours.DataField = "TotalDailyHours"
        Me.txtNumberofHours.Height = 0.1666667!
        Me.txtNumberofHours.Left = 2.75!
        Me.txtNumberofHours.Name = "txtNumberofHours"
        Me.txtNumberofHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtNumberofHours.Tag = ""
        Me.txtNumberofHours.Text = "TotalDailyHours"
        Me.txtNumberofHours.Top = 0.02083333!
        Me.txtNumberofHours.Width = 0.75!
        '
        'txtComments
        '
        Me.txtComments.Height = 0.1666667!
        Me.txtComments.Left = 3.583333!
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtComments.Tag = ""
        Me.txtComments.Text = Nothing
        Me.txtComments.Top = 0.02083333!
        Me.txtComments.Width = 4.333333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPrintDate, Me.txtPageNumber, Me.Label119})
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPrintDate
        '
        Me.txtPrintDate.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.txtPrintDate.Height = 0.2!
        Me.txtPrintDate.Left = 0!
        Me.txtPrintDate.Name = "txtPrintDate"
        Me.txtPrintDate.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: normal"
        Me.txtPrintDate.Top = 0!
        Me.txtPrintDate.Width = 3.114!
        '
        'txtPageNumber
        '
        Me.txtPageNumber.FormatString = "Page {PageNumber} of {PageCount}"
        Me.txtPageNumber.Height = 0.2!
        Me.txtPageNumber.Left = 4.437!
        Me.txtPageNumber.Name = "txtPageNumber"
        Me.txtPageNumber.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: normal; text-align: right"
        Me.txtPageNumber.Top = 0!
        Me.txtPageNumber.Width = 3.563!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.Label1, Me.TextBox2, Me.Label2, Me.TextBox3, Me.Label3, Me.TextBox7, Me.Shape2, Me.Shape3, Me.Shape4, Me.Shape5, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.Shape1, Me.TextBox8})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 1.0005!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "Classroom"
        Me.TextBox1.Height = 0.2083!
        Me.TextBox1.Left = 5.051!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Arial; font-size: 12pt; font-weight: normal; text-align: left; vertical-align: middle; ddo-char-set: 0"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Classroom"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 2.428001!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.937!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Classroom:"
        Me.Label1.Top = 0!
        Me.Label1.Visible = False
        Me.Label1.Width = 1.072333!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DataField = "MonthOf"
        Me.TextBox2.Height = 0.2083!
        Me.TextBox2.Left = 1.114!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-family: Arial; font-size: 12pt; font-weight: normal; text-align: left; vertical-align: middle; ddo-char-set: 0"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "MonthOf"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 2.428!
        '
        'Label2
        '
        Me.Label2.Height = 0.2083!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Month of:"
        Me.Label2.Top = 0!
        Me.Label2.Width = 1.072333!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.DataField = "ChildName"
        Me.TextBox3.Height = 0.2083!
        Me.TextBox3.Left = 1.114!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-family: Arial; font-size: 12pt; font-weight: normal; text-align: left; vertical-align: middle; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "ChildName"
        Me.TextBox3.Top = 0.24!
        Me.TextBox3.Width = 2.428!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child:"
        Me.Label3.Top = 0.24!
        Me.Label3.Width = 1.072333!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 2.75!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "# of Hours"
        Me.TextBox7.Top = 0.813!
        Me.TextBox7.Width = 0.75!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.2083333!
        Me.Shape2.Left = 1.041666!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 0.7921667!
        Me.Shape2.Width = 0.8333333!
        '
        'Shape3
        '
        Me.Shape3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Height = 0.2083333!
        Me.Shape3.Left = 1.875!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Tag = ""
        Me.Shape3.Top = 0.7921667!
        Me.Shape3.Width = 0.8333333!
        '
        'Shape4
        '
        Me.Shape4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Height = 0.2083333!
        Me.Shape4.Left = 2.708332!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Tag = ""
        Me.Shape4.Top = 0.7921667!
        Me.Shape4.Width = 0.8333333!
        '
        'Shape5
        '
        Me.Shape5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Height = 0.2083333!
        Me.Shape5.Left = 3.541666!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape5.Tag = ""
        Me.Shape5.Top = 0.7921667!
        Me.Shape5.Width = 4.416667!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 0.08333315!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "Day of Month"
        Me.TextBox4.Top = 0.813!
        Me.TextBox4.Width = 0.9166667!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 1.083334!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Time In"
        Me.TextBox5.Top = 0.813!
        Me.TextBox5.Width = 0.75!
        '
        'TextBox6
        '
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 1.916666!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Time Out"
        Me.TextBox6.Top = 0.813!
        Me.TextBox6.Width = 0.75!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.2083333!
        Me.Shape1.Left = 0.0416665!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.7921667!
        Me.Shape1.Width = 1.0!
        '
        'TextBox8
        '
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 3.583332!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Comments"
        Me.TextBox8.Top = 0.813!
        Me.TextBox8.Width = 4.333333!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox12, Me.Label5, Me.TextBox13, Me.Label6})
        Me.ChildIDFooter.Height = 0.7083!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        Me.ChildIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.DataField = "TotalDays"
        Me.TextBox12.Height = 0.2083!
        Me.TextBox12.Left = 2.0417!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-family: Arial; font-size: 12pt; font-weight: normal; text-align: left; vertical-align: middle; ddo-char-set: 0"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "TotalDays"
        Me.TextBox12.Top = 0.0729!
        Me.TextBox12.Width = 1.625!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.2083!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Total Number of Days:"
        Me.Label5.Top = 0.0729!
        Me.Label5.Width = 1.7917!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.DataField = "TotalMonthlyHours"
        Me.TextBox13.Height = 0.2083!
        Me.TextBox13.Left = 2.0417!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-family: Arial; font-size: 12pt; font-weight: normal; text-align: left; vertical-align: middle; ddo-char-set: 0"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "TotalMonthlyHours"
        Me.TextBox13.Top = 0.3437!
        Me.TextBox13.Width = 1.625!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.2083!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 12pt; font-weight: normal; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Total Number of Hours:"
        Me.Label6.Top = 0.3437!
        Me.Label6.Width = 1.7917!
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox11, Me.Label4})
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.DataField = "Classroom"
        Me.TextBox11.Height = 0.2083!
        Me.TextBox11.Left = 1.114!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-family: Arial; font-size: 12pt; font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 0"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "Classroom"
        Me.TextBox11.Top = 0!
        Me.TextBox11.Width = 2.428!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Classroom:"
        Me.Label4.Top = 0!
        Me.Label4.Width = 1.072333!
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.Height = 0!
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        '
        'YearPartHeader
        '
        Me.YearPartHeader.DataField = "YearPart"
        Me.YearPartHeader.Height = 0!
        Me.YearPartHeader.Name = "YearPartHeader"
        '
        'YearPartFooter
        '
        Me.YearPartFooter.Height = 0!
        Me.YearPartFooter.Name = "YearPartFooter"
        '
        'MonthPartHeader
        '
        Me.MonthPartHeader.DataField = "MonthPart"
        Me.MonthPartHeader.Height = 0!
        Me.MonthPartHeader.Name = "MonthPartHeader"
        '
        'MonthPartFooter
        '
        Me.MonthPartFooter.Height = 0!
        Me.MonthPartFooter.Name = "MonthPartFooter"
        '
        'ChildNameHeader
        '
        Me.ChildNameHeader.DataField = "ChildName"
        Me.ChildNameHeader.Height = 0!
        Me.ChildNameHeader.Name = "ChildNameHeader"
        '
        'ChildNameFooter
        '
        Me.ChildNameFooter.Height = 0!
        Me.ChildNameFooter.Name = "ChildNameFooter"
        '
        'ClassroomHeader
        '
        Me.ClassroomHeader.DataField = "Classroom"
        Me.ClassroomHeader.Height = 0!
        Me.ClassroomHeader.Name = "ClassroomHeader"
        '
        'ClassroomFooter
        '
        Me.ClassroomFooter.Height = 0!
        Me.ClassroomFooter.Name = "ClassroomFooter"
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.621708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.01666667!
        Me.Label119.Width = 0.7565833!
        '
        'MonthlyAttendanceBillingReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptMonthlyAttendanceBilling]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.55!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.55!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.YearPartHeader)
        Me.Sections.Add(Me.MonthPartHeader)
        Me.Sections.Add(Me.ChildNameHeader)
        Me.Sections.Add(Me.ClassroomHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ClassroomFooter)
        Me.Sections.Add(Me.ChildNameFooter)
        Me.Sections.Add(Me.MonthPartFooter)
        Me.Sections.Add(Me.YearPartFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayofMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumberofHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
