Partial Public Class ChildAdultCareFoodProgramReport
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChildAdultCareFoodProgramReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label138 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label154 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box134 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box39 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box41 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box43 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box45 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box47 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box50 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box51 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box52 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box53 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtNumberFreeMeals = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNumberReducedMeals = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNumberBaseMeals = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box59 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box61 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box62 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box64 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box65 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box66 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box67 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box68 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box74 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box75 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box76 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box77 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box82 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box83 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box84 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box85 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box86 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box87 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box88 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box89 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box90 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box91 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box92 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box93 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box94 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box95 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box96 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box97 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtBreakFastFree = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLunchFree = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSupperFree = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSupplementsFree = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBreakFastReduced = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLunchReduced = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSupperReduced = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSupplementsReduced = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBreakFastBase = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLunchBase = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSupperBase = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSupplementsBase = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBreakFastTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLunchTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSupperTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSupplementsTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box116 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box117 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box119 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box120 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box121 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box122 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box123 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box124 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box125 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label129 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label133 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text135 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box139 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text136 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box140 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text137 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box21 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box23 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box24 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box27 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box37 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box141 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box142 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label143 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label144 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label145 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label152 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label153 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line155 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumberFreeMeals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumberReducedMeals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumberBaseMeals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBreakFastFree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLunchFree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSupperFree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSupplementsFree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBreakFastReduced, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLunchReduced, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSupperReduced, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSupplementsReduced, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBreakFastBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLunchBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSupperBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSupplementsBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBreakFastTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLunchTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSupperTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSupplementsTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label1, Me.Label2, Me.Label3, Me.Label138, Me.Label154})
        Me.PageHeader.Height = 1.958333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.5625!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.08263889!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label0.Tag = ""
        Me.Label0.Text = "California Department of Education" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fiscal & Administrative Services Division" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Form CACFP-A   (Rev. 06-2008)"
        Me.Label0.Top = 0.08333334!
        Me.Label0.Width = 2.583333!
        '
        'Label1
        '
        Me.Label1.Height = 1.083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.666667!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Return to:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "California Department of Education" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Child Nutrition Fisc" &
    "al Services" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1430 N Street, Suit" &
    "e 2213" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Norrodex, CA 95814"
        Me.Label1.Top = 0!
        Me.Label1.Width = 2.958333!
        '
        'Label2
        '
        Me.Label2.Height = 0.7083333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: center"
        Me.Label2.Tag = ""
        Me.Label2.Text = "CLAIM FOR REIMBURSEMENT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHILD AND ADULT CARE FOOD PROGRAM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "Actual Count Claiming Method"
        Me.Label2.Top = 0.875!
        Me.Label2.Width = 3.416667!
        '
        'Label3
        '
        Me.Label3.Height = 0.6770833!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.666667!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.Top = 1.125!
        Me.Label3.Width = 2.958333!
        '
        'Label138
        '
        Me.Label138.Height = 0.1666667!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 0.08333334!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label138.Tag = ""
        Me.Label138.Text = "All claims must be submitted along with a copy."
        Me.Label138.Top = 1.791667!
        Me.Label138.Width = 2.458333!
        '
        'Label154
        '
        Me.Label154.Height = 0.1666667!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 5.166667!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label154.Tag = ""
        Me.Label154.Text = "Retain a copy for the sponsor's files."
        Me.Label154.Top = 1.791667!
        Me.Label154.Width = 2.458333!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box134, Me.Label38, Me.Box39, Me.Label40, Me.Box41, Me.Label42, Me.Box43, Me.Label44, Me.Box45, Me.Label46, Me.Box47, Me.Label48, Me.Box50, Me.Box51, Me.Box52, Me.Box53, Me.txtNumberFreeMeals, Me.txtNumberReducedMeals, Me.txtNumberBaseMeals, Me.txtTotalNumber, Me.Box59, Me.Label60, Me.Box61, Me.Box62, Me.Label63, Me.Box64, Me.Box65, Me.Box66, Me.Box67, Me.Box68, Me.Label69, Me.Label70, Me.Label71, Me.Label72, Me.Label73, Me.Box74, Me.Box75, Me.Box76, Me.Box77, Me.Label78, Me.Label79, Me.Label80, Me.Label81, Me.Box82, Me.Box83, Me.Box84, Me.Box85, Me.Box86, Me.Box87, Me.Box88, Me.Box89, Me.Box90, Me.Box91, Me.Box92, Me.Box93, Me.Box94, Me.Box95, Me.Box96, Me.Box97, Me.txtBreakFastFree, Me.txtLunchFree, Me.txtSupperFree, Me.txtSupplementsFree, Me.txtBreakFastReduced, Me.txtLunchReduced, Me.txtSupperReduced, Me.txtSupplementsReduced, Me.txtBreakFastBase, Me.txtLunchBase, Me.txtSupperBase, Me.txtSupplementsBase, Me.txtBreakFastTotal, Me.txtLunchTotal, Me.txtSupperTotal, Me.txtSupplementsTotal, Me.Box116, Me.Box117, Me.Label118, Me.Box119, Me.Box120, Me.Box121, Me.Box122, Me.Box123, Me.Box124, Me.Box125, Me.Label126, Me.Label127, Me.Label128, Me.Label129, Me.Label130, Me.Label131, Me.Label132, Me.Label133, Me.Text135, Me.Box139, Me.Text136, Me.Box140, Me.Text137})
        Me.Detail1.Height = 5.083333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Box134
        '
        Me.Box134.BackColor = System.Drawing.Color.White
        Me.Box134.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box134.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box134.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box134.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box134.Height = 0.25!
        Me.Box134.Left = 0.08333334!
        Me.Box134.LineWeight = 0!
        Me.Box134.Name = "Box134"
        Me.Box134.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box134.Tag = ""
        Me.Box134.Top = 0!
        Me.Box134.Width = 7.833333!
        '
        'Label38
        '
        Me.Label38.Height = 0.15625!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.08333334!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "  6. Number of approved sites that operated during this month........................................................................................................."
        Me.Label38.Top = 0.04166667!
        Me.Label38.Width = 6.416667!
        '
        'Box39
        '
        Me.Box39.BackColor = System.Drawing.Color.White
        Me.Box39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box39.Height = 1.041667!
        Me.Box39.Left = 0.08333334!
        Me.Box39.LineWeight = 0!
        Me.Box39.Name = "Box39"
        Me.Box39.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box39.Tag = ""
        Me.Box39.Top = 0.25!
        Me.Box39.Width = 7.208333!
        '
        'Label40
        '
        Me.Label40.Height = 0.9583333!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.08333334!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label40.Tag = ""
        Me.Label40.Text = "  7. Program Enrollment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       (See instructions in the Child Car" &
    "e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          Centers Administrative Manual " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            before completing this " &
    "item.)"
        Me.Label40.Top = 0.25!
        Me.Label40.Width = 2.25!
        '
        'Box41
        '
        Me.Box41.BackColor = System.Drawing.Color.White
        Me.Box41.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box41.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box41.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box41.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box41.Height = 0.5416667!
        Me.Box41.Left = 2.333333!
        Me.Box41.LineWeight = 0!
        Me.Box41.Name = "Box41"
        Me.Box41.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box41.Tag = ""
        Me.Box41.Top = 0.25!
        Me.Box41.Width = 1.25!
        '
        'Label42
        '
        Me.Label42.Height = 0.2916667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 2.375!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label42.Tag = ""
        Me.Label42.Text = "Number of participants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "eligible for free meals"
        Me.Label42.Top = 0.2916667!
        Me.Label42.Width = 1.1875!
        '
        'Box43
        '
        Me.Box43.BackColor = System.Drawing.Color.White
        Me.Box43.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box43.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box43.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box43.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box43.Height = 0.5416667!
        Me.Box43.Left = 3.583333!
        Me.Box43.LineWeight = 0!
        Me.Box43.Name = "Box43"
        Me.Box43.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box43.Tag = ""
        Me.Box43.Top = 0.25!
        Me.Box43.Width = 1.5!
        '
        'Label44
        '
        Me.Label44.Height = 0.4166667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.677083!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Number of participants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "eligible for reduced-price" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "meals"
        Me.Label44.Top = 0.2916667!
        Me.Label44.Width = 1.270833!
        '
        'Box45
        '
        Me.Box45.BackColor = System.Drawing.Color.White
        Me.Box45.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box45.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box45.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box45.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box45.Height = 0.5416667!
        Me.Box45.Left = 5.083333!
        Me.Box45.LineWeight = 0!
        Me.Box45.Name = "Box45"
        Me.Box45.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box45.Tag = ""
        Me.Box45.Top = 0.25!
        Me.Box45.Width = 1.416667!
        '
        'Label46
        '
        Me.Label46.Height = 0.4583333!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 5.166667!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label46.Tag = ""
        Me.Label46.Text = "Number of participants" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "eligible for base-rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "meals"
        Me.Label46.Top = 0.2916667!
        Me.Label46.Width = 1.1875!
        '
        'Box47
        '
        Me.Box47.BackColor = System.Drawing.Color.White
        Me.Box47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box47.Height = 0.5416667!
        Me.Box47.Left = 6.5!
        Me.Box47.LineWeight = 0!
        Me.Box47.Name = "Box47"
        Me.Box47.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box47.Tag = ""
        Me.Box47.Top = 0.25!
        Me.Box47.Width = 1.416667!
        '
        'Label48
        '
        Me.Label48.Height = 0.2916667!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 6.541667!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label48.Tag = ""
        Me.Label48.Text = "Total"
        Me.Label48.Top = 0.4583333!
        Me.Label48.Width = 1.333333!
        '
        'Box50
        '
        Me.Box50.BackColor = System.Drawing.Color.White
        Me.Box50.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box50.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box50.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box50.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box50.Height = 0.4166667!
        Me.Box50.Left = 2.333333!
        Me.Box50.LineWeight = 0!
        Me.Box50.Name = "Box50"
        Me.Box50.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box50.Tag = ""
        Me.Box50.Top = 0.7916667!
        Me.Box50.Width = 1.25!
        '
        'Box51
        '
        Me.Box51.BackColor = System.Drawing.Color.White
        Me.Box51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box51.Height = 0.4166667!
        Me.Box51.Left = 3.583333!
        Me.Box51.LineWeight = 0!
        Me.Box51.Name = "Box51"
        Me.Box51.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box51.Tag = ""
        Me.Box51.Top = 0.7916667!
        Me.Box51.Width = 1.5!
        '
        'Box52
        '
        Me.Box52.BackColor = System.Drawing.Color.White
        Me.Box52.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box52.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box52.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box52.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box52.Height = 0.4166667!
        Me.Box52.Left = 5.083333!
        Me.Box52.LineWeight = 0!
        Me.Box52.Name = "Box52"
        Me.Box52.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box52.Tag = ""
        Me.Box52.Top = 0.7916667!
        Me.Box52.Width = 1.416667!
        '
        'Box53
        '
        Me.Box53.BackColor = System.Drawing.Color.White
        Me.Box53.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box53.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box53.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box53.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box53.Height = 0.4166667!
        Me.Box53.Left = 6.5!
        Me.Box53.LineWeight = 0!
        Me.Box53.Name = "Box53"
        Me.Box53.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box53.Tag = ""
        Me.Box53.Top = 0.7916667!
        Me.Box53.Width = 1.416667!
        '
        'txtNumberFreeMeals
        '
        Me.txtNumberFreeMeals.DataField = "EligibileFreeMeals"
        Me.txtNumberFreeMeals.Height = 0.1666667!
        Me.txtNumberFreeMeals.Left = 2.375!
        Me.txtNumberFreeMeals.Name = "txtNumberFreeMeals"
        Me.txtNumberFreeMeals.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtNumberFreeMeals.Tag = ""
        Me.txtNumberFreeMeals.Text = "EligibileFreeMeals"
        Me.txtNumberFreeMeals.Top = 0.9583333!
        Me.txtNumberFreeMeals.Width = 1.166667!
        '
        'txtNumberReducedMeals
        '
        Me.txtNumberReducedMeals.DataField = "EligibileReducedMeals"
        Me.txtNumberReducedMeals.Height = 0.1659722!
        Me.txtNumberReducedMeals.Left = 3.625!
        Me.txtNumberReducedMeals.Name = "txtNumberReducedMeals"
        Me.txtNumberReducedMeals.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtNumberReducedMeals.Tag = ""
        Me.txtNumberReducedMeals.Text = "EligibileReducedMeals"
        Me.txtNumberReducedMeals.Top = 0.9583333!
        Me.txtNumberReducedMeals.Width = 1.416667!
        '
        'txtNumberBaseMeals
        '
        Me.txtNumberBaseMeals.DataField = "EligibileBaseMeals"
        Me.txtNumberBaseMeals.Height = 0.1659722!
        Me.txtNumberBaseMeals.Left = 5.125!
        Me.txtNumberBaseMeals.Name = "txtNumberBaseMeals"
        Me.txtNumberBaseMeals.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtNumberBaseMeals.Tag = ""
        Me.txtNumberBaseMeals.Text = "EligibileBaseMeals"
        Me.txtNumberBaseMeals.Top = 0.9583333!
        Me.txtNumberBaseMeals.Width = 1.333333!
        '
        'txtTotalNumber
        '
        Me.txtTotalNumber.DataField = "=EligibileFreeMeals+EligibileReducedMeals+EligibileBaseMeals"
        Me.txtTotalNumber.Height = 0.1659722!
        Me.txtTotalNumber.Left = 6.541667!
        Me.txtTotalNumber.Name = "txtTotalNumber"
        Me.txtTotalNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtTotalNumber.Tag = ""
        Me.txtTotalNumber.Text = "=[txtNumberFreeMeals]+[txtNumberReducedMeals]+[txtNumberBaseMeals]"
        Me.txtTotalNumber.Top = 0.9583333!
        Me.txtTotalNumber.Width = 1.333333!
        '
        'Box59
        '
        Me.Box59.BackColor = System.Drawing.Color.White
        Me.Box59.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box59.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box59.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box59.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box59.Height = 0.3333333!
        Me.Box59.Left = 0.08333334!
        Me.Box59.LineWeight = 0!
        Me.Box59.Name = "Box59"
        Me.Box59.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box59.Tag = ""
        Me.Box59.Top = 1.208333!
        Me.Box59.Width = 7.208333!
        '
        'Label60
        '
        Me.Label60.Height = 0.1666667!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.125!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = "8. Number of days that program meals were served this month..................................................................................................."
        Me.Label60.Top = 1.291667!
        Me.Label60.Width = 6.333333!
        '
        'Box61
        '
        Me.Box61.BackColor = System.Drawing.Color.White
        Me.Box61.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box61.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box61.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box61.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box61.Height = 0.3333333!
        Me.Box61.Left = 6.5!
        Me.Box61.LineWeight = 0!
        Me.Box61.Name = "Box61"
        Me.Box61.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box61.Tag = ""
        Me.Box61.Top = 1.208333!
        Me.Box61.Width = 1.416667!
        '
        'Box62
        '
        Me.Box62.BackColor = System.Drawing.Color.White
        Me.Box62.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box62.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box62.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box62.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box62.Height = 0.3333333!
        Me.Box62.Left = 0.08333334!
        Me.Box62.LineWeight = 0!
        Me.Box62.Name = "Box62"
        Me.Box62.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box62.Tag = ""
        Me.Box62.Top = 1.541667!
        Me.Box62.Width = 7.833333!
        '
        'Label63
        '
        Me.Label63.Height = 0.15625!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.1666667!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label63.Tag = ""
        Me.Label63.Text = "9. Average daily participation (rounded up to the next whole number)........................................................................................."
        Me.Label63.Top = 1.666667!
        Me.Label63.Width = 6.354167!
        '
        'Box64
        '
        Me.Box64.BackColor = System.Drawing.Color.White
        Me.Box64.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box64.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box64.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box64.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box64.Height = 1.416667!
        Me.Box64.Left = 0.08333334!
        Me.Box64.LineWeight = 0!
        Me.Box64.Name = "Box64"
        Me.Box64.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box64.Tag = ""
        Me.Box64.Top = 1.875!
        Me.Box64.Width = 7.208333!
        '
        'Box65
        '
        Me.Box65.BackColor = System.Drawing.Color.White
        Me.Box65.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Height = 0.6666667!
        Me.Box65.Left = 0.08333334!
        Me.Box65.LineWeight = 0!
        Me.Box65.Name = "Box65"
        Me.Box65.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box65.Tag = ""
        Me.Box65.Top = 1.875!
        Me.Box65.Width = 2.25!
        '
        'Box66
        '
        Me.Box66.BackColor = System.Drawing.Color.White
        Me.Box66.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box66.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box66.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box66.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box66.Height = 0.25!
        Me.Box66.Left = 0.08333334!
        Me.Box66.LineWeight = 0!
        Me.Box66.Name = "Box66"
        Me.Box66.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box66.Tag = ""
        Me.Box66.Top = 2.541667!
        Me.Box66.Width = 2.25!
        '
        'Box67
        '
        Me.Box67.BackColor = System.Drawing.Color.White
        Me.Box67.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box67.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box67.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box67.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box67.Height = 0.25!
        Me.Box67.Left = 0.08333334!
        Me.Box67.LineWeight = 0!
        Me.Box67.Name = "Box67"
        Me.Box67.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box67.Tag = ""
        Me.Box67.Top = 2.791667!
        Me.Box67.Width = 2.25!
        '
        'Box68
        '
        Me.Box68.BackColor = System.Drawing.Color.White
        Me.Box68.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box68.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box68.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box68.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box68.Height = 0.25!
        Me.Box68.Left = 0.08333334!
        Me.Box68.LineWeight = 0!
        Me.Box68.Name = "Box68"
        Me.Box68.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box68.Tag = ""
        Me.Box68.Top = 3.041667!
        Me.Box68.Width = 2.25!
        '
        'Label69
        '
        Me.Label69.Height = 0.1666667!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0.1666667!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label69.Tag = ""
        Me.Label69.Text = "10. Meals Served"
        Me.Label69.Top = 1.958333!
        Me.Label69.Width = 0.9583333!
        '
        'Label70
        '
        Me.Label70.Height = 0.1666667!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 0.25!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label70.Tag = ""
        Me.Label70.Text = "Breakfast"
        Me.Label70.Top = 2.375!
        Me.Label70.Width = 0.9166667!
        '
        'Label71
        '
        Me.Label71.Height = 0.1666667!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 0.25!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Lunch"
        Me.Label71.Top = 2.625!
        Me.Label71.Width = 0.9166667!
        '
        'Label72
        '
        Me.Label72.Height = 0.1666667!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.25!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label72.Tag = ""
        Me.Label72.Text = "Supper"
        Me.Label72.Top = 2.875!
        Me.Label72.Width = 0.9166667!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.25!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Supplements"
        Me.Label73.Top = 3.125!
        Me.Label73.Width = 0.9166667!
        '
        'Box74
        '
        Me.Box74.BackColor = System.Drawing.Color.White
        Me.Box74.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box74.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box74.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box74.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box74.Height = 0.375!
        Me.Box74.Left = 2.333333!
        Me.Box74.LineWeight = 0!
        Me.Box74.Name = "Box74"
        Me.Box74.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box74.Tag = ""
        Me.Box74.Top = 1.875!
        Me.Box74.Width = 1.25!
        '
        'Box75
        '
        Me.Box75.BackColor = System.Drawing.Color.White
        Me.Box75.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Height = 0.375!
        Me.Box75.Left = 5.083333!
        Me.Box75.LineWeight = 0!
        Me.Box75.Name = "Box75"
        Me.Box75.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box75.Tag = ""
        Me.Box75.Top = 1.875!
        Me.Box75.Width = 1.416667!
        '
        'Box76
        '
        Me.Box76.BackColor = System.Drawing.Color.White
        Me.Box76.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box76.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box76.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box76.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box76.Height = 0.375!
        Me.Box76.Left = 3.583333!
        Me.Box76.LineWeight = 0!
        Me.Box76.Name = "Box76"
        Me.Box76.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box76.Tag = ""
        Me.Box76.Top = 1.875!
        Me.Box76.Width = 1.5!
        '
        'Box77
        '
        Me.Box77.BackColor = System.Drawing.Color.White
        Me.Box77.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box77.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box77.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box77.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box77.Height = 0.375!
        Me.Box77.Left = 6.5!
        Me.Box77.LineWeight = 0!
        Me.Box77.Name = "Box77"
        Me.Box77.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box77.Tag = ""
        Me.Box77.Top = 1.875!
        Me.Box77.Width = 1.416667!
        '
        'Label78
        '
        Me.Label78.Height = 0.15625!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 2.375!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label78.Tag = ""
        Me.Label78.Text = "Free"
        Me.Label78.Top = 2.041667!
        Me.Label78.Width = 1.166667!
        '
        'Label79
        '
        Me.Label79.Height = 0.15625!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 3.916667!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label79.Tag = ""
        Me.Label79.Text = "Reduced-Price"
        Me.Label79.Top = 2.041667!
        Me.Label79.Width = 0.78125!
        '
        'Label80
        '
        Me.Label80.Height = 0.15625!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 5.515278!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label80.Tag = ""
        Me.Label80.Text = "Base-rate"
        Me.Label80.Top = 2.041667!
        Me.Label80.Width = 0.5416667!
        '
        'Label81
        '
        Me.Label81.Height = 0.15625!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 6.541667!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label81.Tag = ""
        Me.Label81.Text = "Total"
        Me.Label81.Top = 2.041667!
        Me.Label81.Width = 1.333333!
        '
        'Box82
        '
        Me.Box82.BackColor = System.Drawing.Color.White
        Me.Box82.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box82.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box82.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box82.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box82.Height = 0.2916667!
        Me.Box82.Left = 2.333333!
        Me.Box82.LineWeight = 0!
        Me.Box82.Name = "Box82"
        Me.Box82.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box82.Tag = ""
        Me.Box82.Top = 2.25!
        Me.Box82.Width = 1.25!
        '
        'Box83
        '
        Me.Box83.BackColor = System.Drawing.Color.White
        Me.Box83.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box83.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box83.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box83.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box83.Height = 0.25!
        Me.Box83.Left = 2.333333!
        Me.Box83.LineWeight = 0!
        Me.Box83.Name = "Box83"
        Me.Box83.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box83.Tag = ""
        Me.Box83.Top = 2.541667!
        Me.Box83.Width = 1.25!
        '
        'Box84
        '
        Me.Box84.BackColor = System.Drawing.Color.White
        Me.Box84.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box84.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box84.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box84.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box84.Height = 0.25!
        Me.Box84.Left = 2.333333!
        Me.Box84.LineWeight = 0!
        Me.Box84.Name = "Box84"
        Me.Box84.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box84.Tag = ""
        Me.Box84.Top = 2.791667!
        Me.Box84.Width = 1.25!
        '
        'Box85
        '
        Me.Box85.BackColor = System.Drawing.Color.White
        Me.Box85.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box85.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box85.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box85.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box85.Height = 0.25!
        Me.Box85.Left = 2.333333!
        Me.Box85.LineWeight = 0!
        Me.Box85.Name = "Box85"
        Me.Box85.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box85.Tag = ""
        Me.Box85.Top = 3.041667!
        Me.Box85.Width = 1.25!
        '
        'Box86
        '
        Me.Box86.BackColor = System.Drawing.Color.White
        Me.Box86.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box86.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box86.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box86.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box86.Height = 0.2916667!
        Me.Box86.Left = 3.583333!
        Me.Box86.LineWeight = 0!
        Me.Box86.Name = "Box86"
        Me.Box86.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box86.Tag = ""
        Me.Box86.Top = 2.25!
        Me.Box86.Width = 1.5!
        '
        'Box87
        '
        Me.Box87.BackColor = System.Drawing.Color.White
        Me.Box87.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box87.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box87.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box87.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box87.Height = 0.2916667!
        Me.Box87.Left = 5.083333!
        Me.Box87.LineWeight = 0!
        Me.Box87.Name = "Box87"
        Me.Box87.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box87.Tag = ""
        Me.Box87.Top = 2.25!
        Me.Box87.Width = 1.416667!
        '
        'Box88
        '
        Me.Box88.BackColor = System.Drawing.Color.White
        Me.Box88.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box88.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box88.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box88.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box88.Height = 0.2916667!
        Me.Box88.Left = 6.5!
        Me.Box88.LineWeight = 0!
        Me.Box88.Name = "Box88"
        Me.Box88.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box88.Tag = ""
        Me.Box88.Top = 2.25!
        Me.Box88.Width = 1.416667!
        '
        'Box89
        '
        Me.Box89.BackColor = System.Drawing.Color.White
        Me.Box89.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box89.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box89.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box89.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box89.Height = 0.25!
        Me.Box89.Left = 3.583333!
        Me.Box89.LineWeight = 0!
        Me.Box89.Name = "Box89"
        Me.Box89.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box89.Tag = ""
        Me.Box89.Top = 2.541667!
        Me.Box89.Width = 1.5!
        '
        'Box90
        '
        Me.Box90.BackColor = System.Drawing.Color.White
        Me.Box90.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box90.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box90.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box90.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box90.Height = 0.25!
        Me.Box90.Left = 3.583333!
        Me.Box90.LineWeight = 0!
        Me.Box90.Name = "Box90"
        Me.Box90.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box90.Tag = ""
        Me.Box90.Top = 2.791667!
        Me.Box90.Width = 1.5!
        '
        'Box91
        '
        Me.Box91.BackColor = System.Drawing.Color.White
        Me.Box91.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box91.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box91.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box91.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box91.Height = 0.25!
        Me.Box91.Left = 3.583333!
        Me.Box91.LineWeight = 0!
        Me.Box91.Name = "Box91"
        Me.Box91.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box91.Tag = ""
        Me.Box91.Top = 3.041667!
        Me.Box91.Width = 1.5!
        '
        'Box92
        '
        Me.Box92.BackColor = System.Drawing.Color.White
        Me.Box92.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box92.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box92.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box92.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box92.Height = 0.25!
        Me.Box92.Left = 5.083333!
        Me.Box92.LineWeight = 0!
        Me.Box92.Name = "Box92"
        Me.Box92.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box92.Tag = ""
        Me.Box92.Top = 2.541667!
        Me.Box92.Width = 1.416667!
        '
        'Box93
        '
        Me.Box93.BackColor = System.Drawing.Color.White
        Me.Box93.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box93.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box93.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box93.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box93.Height = 0.25!
        Me.Box93.Left = 5.083333!
        Me.Box93.LineWeight = 0!
        Me.Box93.Name = "Box93"
        Me.Box93.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box93.Tag = ""
        Me.Box93.Top = 2.791667!
        Me.Box93.Width = 1.416667!
        '
        'Box94
        '
        Me.Box94.BackColor = System.Drawing.Color.White
        Me.Box94.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box94.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box94.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box94.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box94.Height = 0.25!
        Me.Box94.Left = 5.083333!
        Me.Box94.LineWeight = 0!
        Me.Box94.Name = "Box94"
        Me.Box94.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box94.Tag = ""
        Me.Box94.Top = 3.041667!
        Me.Box94.Width = 1.416667!
        '
        'Box95
        '
        Me.Box95.BackColor = System.Drawing.Color.White
        Me.Box95.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box95.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box95.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box95.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box95.Height = 0.25!
        Me.Box95.Left = 6.5!
        Me.Box95.LineWeight = 0!
        Me.Box95.Name = "Box95"
        Me.Box95.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box95.Tag = ""
        Me.Box95.Top = 2.541667!
        Me.Box95.Width = 1.416667!
        '
        'Box96
        '
        Me.Box96.BackColor = System.Drawing.Color.White
        Me.Box96.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box96.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box96.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box96.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box96.Height = 0.25!
        Me.Box96.Left = 6.5!
        Me.Box96.LineWeight = 0!
        Me.Box96.Name = "Box96"
        Me.Box96.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box96.Tag = ""
        Me.Box96.Top = 2.791667!
        Me.Box96.Width = 1.416667!
        '
        'Box97
        '
        Me.Box97.BackColor = System.Drawing.Color.White
        Me.Box97.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box97.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box97.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box97.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box97.Height = 0.25!
        Me.Box97.Left = 6.5!
        Me.Box97.LineWeight = 0!
        Me.Box97.Name = "Box97"
        Me.Box97.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box97.Tag = ""
        Me.Box97.Top = 3.041667!
        Me.Box97.Width = 1.416667!
        '
        'txtBreakFastFree
        '
        Me.txtBreakFastFree.DataField = "BreakFastFree"
        Me.txtBreakFastFree.Height = 0.1666667!
        Me.txtBreakFastFree.Left = 2.375!
        Me.txtBreakFastFree.Name = "txtBreakFastFree"
        Me.txtBreakFastFree.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtBreakFastFree.Tag = ""
        Me.txtBreakFastFree.Text = "BreakFastFree"
        Me.txtBreakFastFree.Top = 2.364583!
        Me.txtBreakFastFree.Width = 1.166667!
        '
        'txtLunchFree
        '
        Me.txtLunchFree.DataField = "LunchFree"
        Me.txtLunchFree.Height = 0.1666667!
        Me.txtLunchFree.Left = 2.375!
        Me.txtLunchFree.Name = "txtLunchFree"
        Me.txtLunchFree.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtLunchFree.Tag = ""
        Me.txtLunchFree.Text = "LunchFree"
        Me.txtLunchFree.Top = 2.604167!
        Me.txtLunchFree.Width = 1.166667!
        '
        'txtSupperFree
        '
        Me.txtSupperFree.DataField = "SupperFree"
        Me.txtSupperFree.Height = 0.1666667!
        Me.txtSupperFree.Left = 2.375!
        Me.txtSupperFree.Name = "txtSupperFree"
        Me.txtSupperFree.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtSupperFree.Tag = ""
        Me.txtSupperFree.Text = "SupperFree"
        Me.txtSupperFree.Top = 2.854167!
        Me.txtSupperFree.Width = 1.166667!
        '
        'txtSupplementsFree
        '
        Me.txtSupplementsFree.DataField = "SupplementsFree"
        Me.txtSupplementsFree.Height = 0.1666667!
        Me.txtSupplementsFree.Left = 2.375!
        Me.txtSupplementsFree.Name = "txtSupplementsFree"
        Me.txtSupplementsFree.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtSupplementsFree.Tag = ""
        Me.txtSupplementsFree.Text = "SupplementsFree"
        Me.txtSupplementsFree.Top = 3.09375!
        Me.txtSupplementsFree.Width = 1.166667!
        '
        'txtBreakFastReduced
        '
        Me.txtBreakFastReduced.DataField = "BreakFastReduced"
        Me.txtBreakFastReduced.Height = 0.1666667!
        Me.txtBreakFastReduced.Left = 3.625!
        Me.txtBreakFastReduced.Name = "txtBreakFastReduced"
        Me.txtBreakFastReduced.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtBreakFastReduced.Tag = ""
        Me.txtBreakFastReduced.Text = "BreakFastReduced"
        Me.txtBreakFastReduced.Top = 2.364583!
        Me.txtBreakFastReduced.Width = 1.416667!
        '
        'txtLunchReduced
        '
        Me.txtLunchReduced.DataField = "LunchReduced"
        Me.txtLunchReduced.Height = 0.1666667!
        Me.txtLunchReduced.Left = 3.625!
        Me.txtLunchReduced.Name = "txtLunchReduced"
        Me.txtLunchReduced.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtLunchReduced.Tag = ""
        Me.txtLunchReduced.Text = "LunchReduced"
        Me.txtLunchReduced.Top = 2.614583!
        Me.txtLunchReduced.Width = 1.416667!
        '
        'txtSupperReduced
        '
        Me.txtSupperReduced.DataField = "SupperReduced"
        Me.txtSupperReduced.Height = 0.1666667!
        Me.txtSupperReduced.Left = 3.625!
        Me.txtSupperReduced.Name = "txtSupperReduced"
        Me.txtSupperReduced.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtSupperReduced.Tag = ""
        Me.txtSupperReduced.Text = "SupperReduced"
        Me.txtSupperReduced.Top = 2.864583!
        Me.txtSupperReduced.Width = 1.416667!
        '
        'txtSupplementsReduced
        '
        Me.txtSupplementsReduced.DataField = "SupplementsReduced"
        Me.txtSupplementsReduced.Height = 0.1666667!
        Me.txtSupplementsReduced.Left = 3.625!
        Me.txtSupplementsReduced.Name = "txtSupplementsReduced"
        Me.txtSupplementsReduced.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtSupplementsReduced.Tag = ""
        Me.txtSupplementsReduced.Text = "SupplementsReduced"
        Me.txtSupplementsReduced.Top = 3.114583!
        Me.txtSupplementsReduced.Width = 1.416667!
        '
        'txtBreakFastBase
        '
        Me.txtBreakFastBase.DataField = "BreakFastBase"
        Me.txtBreakFastBase.Height = 0.1666667!
        Me.txtBreakFastBase.Left = 5.125!
        Me.txtBreakFastBase.Name = "txtBreakFastBase"
        Me.txtBreakFastBase.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtBreakFastBase.Tag = ""
        Me.txtBreakFastBase.Text = "BreakFastBase"
        Me.txtBreakFastBase.Top = 2.364583!
        Me.txtBreakFastBase.Width = 1.333333!
        '
        'txtLunchBase
        '
        Me.txtLunchBase.DataField = "LunchBase"
        Me.txtLunchBase.Height = 0.1666667!
        Me.txtLunchBase.Left = 5.125!
        Me.txtLunchBase.Name = "txtLunchBase"
        Me.txtLunchBase.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtLunchBase.Tag = ""
        Me.txtLunchBase.Text = "LunchBase"
        Me.txtLunchBase.Top = 2.614583!
        Me.txtLunchBase.Width = 1.333333!
        '
        'txtSupperBase
        '
        Me.txtSupperBase.DataField = "SupperBase"
        Me.txtSupperBase.Height = 0.1666667!
        Me.txtSupperBase.Left = 5.125!
        Me.txtSupperBase.Name = "txtSupperBase"
        Me.txtSupperBase.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtSupperBase.Tag = ""
        Me.txtSupperBase.Text = "SupperBase"
        Me.txtSupperBase.Top = 2.864583!
        Me.txtSupperBase.Width = 1.333333!
        '
        'txtSupplementsBase
        '
        Me.txtSupplementsBase.DataField = "SupplementsBase"
        Me.txtSupplementsBase.Height = 0.1666667!
        Me.txtSupplementsBase.Left = 5.125!
        Me.txtSupplementsBase.Name = "txtSupplementsBase"
        Me.txtSupplementsBase.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtSupplementsBase.Tag = ""
        Me.txtSupplementsBase.Text = "SupplementsBase"
        Me.txtSupplementsBase.Top = 3.114583!
        Me.txtSupplementsBase.Width = 1.333333!
        '
        'txtBreakFastTotal
        '
        Me.txtBreakFastTotal.DataField = "=BreakfastFree+BreakfastReduced+BreakfastBase"
        Me.txtBreakFastTotal.Height = 0.1666667!
        Me.txtBreakFastTotal.Left = 6.541667!
        Me.txtBreakFastTotal.Name = "txtBreakFastTotal"
        Me.txtBreakFastTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtBreakFastTotal.Tag = ""
        Me.txtBreakFastTotal.Text = "=[txtBreakFastFree]+[txtBreakFastReduced]+[txtBreakFastBase]"
        Me.txtBreakFastTotal.Top = 2.364583!
        Me.txtBreakFastTotal.Width = 1.333333!
        '
        'txtLunchTotal
        '
        Me.txtLunchTotal.DataField = "=LunchFree+LunchReduced+LunchBase"
        Me.txtLunchTotal.Height = 0.1666667!
        Me.txtLunchTotal.Left = 6.541667!
        Me.txtLunchTotal.Name = "txtLunchTotal"
        Me.txtLunchTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtLunchTotal.Tag = ""
        Me.txtLunchTotal.Text = "=[txtLunchFree]+[txtLunchReduced]+[txtLunchBase]"
        Me.txtLunchTotal.Top = 2.614583!
        Me.txtLunchTotal.Width = 1.333333!
        '
        'txtSupperTotal
        '
        Me.txtSupperTotal.DataField = "=SupperFree+SupperReduced+SupperBase"
        Me.txtSupperTotal.Height = 0.1666667!
        Me.txtSupperTotal.Left = 6.541667!
        Me.txtSupperTotal.Name = "txtSupperTotal"
        Me.txtSupperTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtSupperTotal.Tag = ""
        Me.txtSupperTotal.Text = "=[txtSupperFree]+[txtSupperReduced]+[txtSupperBase]"
        Me.txtSupperTotal.Top = 2.864583!
        Me.txtSupperTotal.Width = 1.333333!
        '
        'txtSupplementsTotal
        '
        Me.txtSupplementsTotal.DataField = "=SupplementsFree+SupplementsReduced+SupplementsBase"
        Me.txtSupplementsTotal.Height = 0.1666667!
        Me.txtSupplementsTotal.Left = 6.541667!
        Me.txtSupplementsTotal.Name = "txtSupplementsTotal"
        Me.txtSupplementsTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtSupplementsTotal.Tag = ""
        Me.txtSupplementsTotal.Text = "=[txtSupplementsFree]+[txtSupplementsReduced]+[txtSupplementsBase]"
        Me.txtSupplementsTotal.Top = 3.114583!
        Me.txtSupplementsTotal.Width = 1.333333!
        '
        'Box116
        '
        Me.Box116.BackColor = System.Drawing.Color.Silver
        Me.Box116.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box116.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box116.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box116.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box116.Height = 0.2083333!
        Me.Box116.Left = 0.08333334!
        Me.Box116.LineWeight = 0!
        Me.Box116.Name = "Box116"
        Me.Box116.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box116.Tag = ""
        Me.Box116.Top = 3.291667!
        Me.Box116.Width = 7.833333!
        '
        'Box117
        '
        Me.Box117.BackColor = System.Drawing.Color.White
        Me.Box117.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box117.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box117.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box117.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box117.Height = 0.5416667!
        Me.Box117.Left = 0.08333334!
        Me.Box117.LineWeight = 0!
        Me.Box117.Name = "Box117"
        Me.Box117.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box117.Tag = ""
        Me.Box117.Top = 3.5!
        Me.Box117.Width = 7.833333!
        '
        'Label118
        '
        Me.Label118.Height = 0.4583333!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 0.1666667!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label118.Tag = ""
        Me.Label118.Text = resources.GetString("Label118.Text")
        Me.Label118.Top = 3.520833!
        Me.Label118.Width = 7.666667!
        '
        'Box119
        '
        Me.Box119.BackColor = System.Drawing.Color.White
        Me.Box119.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box119.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box119.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box119.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box119.Height = 0.875!
        Me.Box119.Left = 0.08333334!
        Me.Box119.LineWeight = 0!
        Me.Box119.Name = "Box119"
        Me.Box119.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box119.Tag = ""
        Me.Box119.Top = 4.041667!
        Me.Box119.Width = 7.208333!
        '
        'Box120
        '
        Me.Box120.BackColor = System.Drawing.Color.White
        Me.Box120.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box120.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box120.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box120.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box120.Height = 0.5!
        Me.Box120.Left = 0.08333334!
        Me.Box120.LineWeight = 0!
        Me.Box120.Name = "Box120"
        Me.Box120.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box120.Tag = ""
        Me.Box120.Top = 4.041667!
        Me.Box120.Width = 2.5!
        '
        'Box121
        '
        Me.Box121.BackColor = System.Drawing.Color.White
        Me.Box121.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box121.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box121.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box121.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box121.Height = 0.5!
        Me.Box121.Left = 0.08333334!
        Me.Box121.LineWeight = 0!
        Me.Box121.Name = "Box121"
        Me.Box121.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box121.Tag = ""
        Me.Box121.Top = 4.541667!
        Me.Box121.Width = 2.5!
        '
        'Box122
        '
        Me.Box122.BackColor = System.Drawing.Color.White
        Me.Box122.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box122.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box122.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box122.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box122.Height = 0.5!
        Me.Box122.Left = 2.583333!
        Me.Box122.LineWeight = 0!
        Me.Box122.Name = "Box122"
        Me.Box122.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box122.Tag = ""
        Me.Box122.Top = 4.041667!
        Me.Box122.Width = 2.25!
        '
        'Box123
        '
        Me.Box123.BackColor = System.Drawing.Color.White
        Me.Box123.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box123.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box123.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box123.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box123.Height = 0.5!
        Me.Box123.Left = 4.833333!
        Me.Box123.LineWeight = 0!
        Me.Box123.Name = "Box123"
        Me.Box123.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box123.Tag = ""
        Me.Box123.Top = 4.041667!
        Me.Box123.Width = 3.083333!
        '
        'Box124
        '
        Me.Box124.BackColor = System.Drawing.Color.White
        Me.Box124.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box124.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box124.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box124.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box124.Height = 0.5!
        Me.Box124.Left = 2.583333!
        Me.Box124.LineWeight = 0!
        Me.Box124.Name = "Box124"
        Me.Box124.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box124.Tag = ""
        Me.Box124.Top = 4.541667!
        Me.Box124.Width = 2.25!
        '
        'Box125
        '
        Me.Box125.BackColor = System.Drawing.Color.White
        Me.Box125.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box125.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box125.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box125.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box125.Height = 0.5!
        Me.Box125.Left = 4.833333!
        Me.Box125.LineWeight = 0!
        Me.Box125.Name = "Box125"
        Me.Box125.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box125.Tag = ""
        Me.Box125.Top = 4.541667!
        Me.Box125.Width = 3.083333!
        '
        'Label126
        '
        Me.Label126.Height = 0.1666667!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.125!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label126.Tag = ""
        Me.Label126.Text = "Name of claim preparer (please print):"
        Me.Label126.Top = 4.072917!
        Me.Label126.Width = 2.041667!
        '
        'Label127
        '
        Me.Label127.Height = 0.1666667!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 0.125!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Signature of authorized official:"
        Me.Label127.Top = 4.572917!
        Me.Label127.Width = 2.041667!
        '
        'Label128
        '
        Me.Label128.Height = 0.1666667!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 2.635417!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label128.Tag = ""
        Me.Label128.Text = "Telephone number of claim preparer:"
        Me.Label128.Top = 4.072917!
        Me.Label128.Width = 1.958333!
        '
        'Label129
        '
        Me.Label129.Height = 0.15625!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 3.833333!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label129.Tag = ""
        Me.Label129.Text = "Extension (         )"
        Me.Label129.Top = 4.25!
        Me.Label129.Width = 0.9583333!
        '
        'Label130
        '
        Me.Label130.Height = 0.15625!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 2.677083!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label130.Tag = ""
        Me.Label130.Text = "(          )"
        Me.Label130.Top = 4.375!
        Me.Label130.Width = 0.4479167!
        '
        'Label131
        '
        Me.Label131.Height = 0.15625!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 2.625!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label131.Tag = ""
        Me.Label131.Text = "Name of authorized official (please print):"
        Me.Label131.Top = 4.572917!
        Me.Label131.Width = 2.125!
        '
        'Label132
        '
        Me.Label132.Height = 0.1770833!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 4.875!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = "E-mail Address:"
        Me.Label132.Top = 4.072917!
        Me.Label132.Width = 0.875!
        '
        'Label133
        '
        Me.Label133.Height = 0.1666667!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 4.875!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label133.Tag = ""
        Me.Label133.Text = "Date:"
        Me.Label133.Top = 4.572917!
        Me.Label133.Width = 0.4166667!
        '
        'Text135
        '
        Me.Text135.DataField = "NumberOfDaysServiced"
        Me.Text135.Height = 0.1666667!
        Me.Text135.Left = 6.541667!
        Me.Text135.Name = "Text135"
        Me.Text135.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text135.Tag = ""
        Me.Text135.Text = "NumberOfDaysServiced"
        Me.Text135.Top = 1.291667!
        Me.Text135.Width = 1.333333!
        '
        'Box139
        '
        Me.Box139.BackColor = System.Drawing.Color.White
        Me.Box139.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box139.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box139.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box139.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box139.Height = 0.3333333!
        Me.Box139.Left = 6.5!
        Me.Box139.LineWeight = 0!
        Me.Box139.Name = "Box139"
        Me.Box139.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box139.Tag = ""
        Me.Box139.Top = 1.541667!
        Me.Box139.Width = 1.416667!
        '
        'Text136
        '
        Me.Text136.DataField = "AverageDailyParticipation"
        Me.Text136.Height = 0.1666667!
        Me.Text136.Left = 6.541667!
        Me.Text136.Name = "Text136"
        Me.Text136.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text136.Tag = ""
        Me.Text136.Text = "AverageDailyParticipation"
        Me.Text136.Top = 1.666667!
        Me.Text136.Width = 1.333333!
        '
        'Box140
        '
        Me.Box140.BackColor = System.Drawing.Color.White
        Me.Box140.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box140.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box140.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box140.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box140.Height = 0.25!
        Me.Box140.Left = 6.5!
        Me.Box140.LineWeight = 0!
        Me.Box140.Name = "Box140"
        Me.Box140.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box140.Tag = ""
        Me.Box140.Top = 0!
        Me.Box140.Width = 1.416667!
        '
        'Text137
        '
        Me.Text137.DataField = "NumberOfApprovedSites"
        Me.Text137.Height = 0.1666667!
        Me.Text137.Left = 6.541667!
        Me.Text137.Name = "Text137"
        Me.Text137.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text137.Tag = ""
        Me.Text137.Text = "NumberOfApprovedSites"
        Me.Text137.Top = 0.04166667!
        Me.Text137.Width = 1.333333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.04166667!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box4, Me.Label5, Me.Label6, Me.Line18, Me.Line20, Me.Box21, Me.Label22, Me.Box23, Me.Box24, Me.Label25, Me.Label26, Me.Box27, Me.Label28, Me.Box37, Me.Label36, Me.Label34, Me.Label30, Me.Box141, Me.Box142, Me.Label143, Me.Label144, Me.Label145, Me.Label149, Me.Label150, Me.Label151, Me.Label152, Me.Label153, Me.Line155, Me.txtMonth, Me.txtYear, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 2.2083!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Box4
        '
        Me.Box4.BackColor = System.Drawing.Color.White
        Me.Box4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box4.Height = 2.125!
        Me.Box4.Left = 0.08333334!
        Me.Box4.LineWeight = 0!
        Me.Box4.Name = "Box4"
        Me.Box4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box4.Tag = ""
        Me.Box4.Top = 0.08333334!
        Me.Box4.Width = 5.0!
        '
        'Label5
        '
        Me.Label5.Height = 0.2916667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.1666667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "1. Affix mailing label in space below.  (If label is not available," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    fill in sponsor's agreement" &
    " number, name and address.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label5.Top = 0.125!
        Me.Label5.Width = 3.09375!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.1666667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Agreement Number:"
        Me.Label6.Top = 0.6666667!
        Me.Label6.Width = 1.041667!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0.1875!
        Me.Line18.LineWeight = 0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 1.208333!
        Me.Line18.Width = 3.6875!
        Me.Line18.X1 = 0.1875!
        Me.Line18.X2 = 3.875!
        Me.Line18.Y1 = 1.208333!
        Me.Line18.Y2 = 1.208333!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 0.1875!
        Me.Line20.LineWeight = 0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 1.958333!
        Me.Line20.Width = 3.686805!
        Me.Line20.X1 = 0.1875!
        Me.Line20.X2 = 3.874305!
        Me.Line20.Y1 = 1.958333!
        Me.Line20.Y2 = 1.958333!
        '
        'Box21
        '
        Me.Box21.BackColor = System.Drawing.Color.White
        Me.Box21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box21.Height = 0.5!
        Me.Box21.Left = 5.083333!
        Me.Box21.LineWeight = 0!
        Me.Box21.Name = "Box21"
        Me.Box21.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box21.Tag = ""
        Me.Box21.Top = 0.08333334!
        Me.Box21.Width = 2.833333!
        '
        'Label22
        '
        Me.Label22.Height = 0.2916667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 5.125!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label22.Tag = ""
        Me.Label22.Text = "2.  Month covered by this" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     report:"
        Me.Label22.Top = 0.25!
        Me.Label22.Width = 1.541667!
        '
        'Box23
        '
        Me.Box23.BackColor = System.Drawing.Color.White
        Me.Box23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box23.Height = 0.5!
        Me.Box23.Left = 6.75!
        Me.Box23.LineWeight = 0!
        Me.Box23.Name = "Box23"
        Me.Box23.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box23.Tag = ""
        Me.Box23.Top = 0.08333334!
        Me.Box23.Width = 0.4583333!
        '
        'Box24
        '
        Me.Box24.BackColor = System.Drawing.Color.White
        Me.Box24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box24.Height = 0.5!
        Me.Box24.Left = 7.208333!
        Me.Box24.LineWeight = 0!
        Me.Box24.Name = "Box24"
        Me.Box24.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box24.Tag = ""
        Me.Box24.Top = 0.08333334!
        Me.Box24.Width = 0.7083333!
        '
        'Label25
        '
        Me.Label25.Height = 0.1666667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 6.75!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label25.Tag = ""
        Me.Label25.Text = " Month"
        Me.Label25.Top = 0.08333334!
        Me.Label25.Width = 0.4583333!
        '
        'Label26
        '
        Me.Label26.Height = 0.1666667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 7.208333!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label26.Tag = ""
        Me.Label26.Text = " Year"
        Me.Label26.Top = 0.08333334!
        Me.Label26.Width = 0.7083333!
        '
        'Box27
        '
        Me.Box27.BackColor = System.Drawing.Color.White
        Me.Box27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box27.Height = 0.875!
        Me.Box27.Left = 5.083333!
        Me.Box27.LineWeight = 0!
        Me.Box27.Name = "Box27"
        Me.Box27.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box27.Tag = ""
        Me.Box27.Top = 0.5833333!
        Me.Box27.Width = 2.833333!
        '
        'Label28
        '
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.125!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label28.Tag = ""
        Me.Label28.Text = "3."
        Me.Label28.Top = 0.6666667!
        Me.Label28.Width = 0.1666667!
        '
        'Box37
        '
        Me.Box37.BackColor = System.Drawing.Color.Silver
        Me.Box37.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box37.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box37.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box37.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box37.Height = 0.75!
        Me.Box37.Left = 5.083333!
        Me.Box37.LineWeight = 0!
        Me.Box37.Name = "Box37"
        Me.Box37.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box37.Tag = ""
        Me.Box37.Top = 1.458333!
        Me.Box37.Width = 2.833333!
        '
        'Label36
        '
        Me.Label36.Height = 0.2916667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 5.666667!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label36.Tag = ""
        Me.Label36.Text = "C. No reimbursement will be claimed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     this month."
        Me.Label36.Top = 1.114583!
        Me.Label36.Width = 1.927083!
        '
        'Label34
        '
        Me.Label34.Height = 0.15625!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 5.666667!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label34.Tag = ""
        Me.Label34.Text = "B. This is an adjusted claim."
        Me.Label34.Top = 0.90625!
        Me.Label34.Width = 1.458333!
        '
        'Label30
        '
        Me.Label30.Height = 0.15625!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 5.666667!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label30.Tag = ""
        Me.Label30.Text = "A. This is an original claim."
        Me.Label30.Top = 0.6770833!
        Me.Label30.Width = 1.395833!
        '
        'Box141
        '
        Me.Box141.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box141.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box141.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box141.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box141.Height = 0.5416667!
        Me.Box141.Left = 5.083333!
        Me.Box141.LineWeight = 0!
        Me.Box141.Name = "Box141"
        Me.Box141.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box141.Tag = ""
        Me.Box141.Top = 1.666667!
        Me.Box141.Width = 1.416667!
        '
        'Box142
        '
        Me.Box142.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box142.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box142.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box142.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box142.Height = 0.5416667!
        Me.Box142.Left = 6.5!
        Me.Box142.LineWeight = 0!
        Me.Box142.Name = "Box142"
        Me.Box142.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)(), New System.Nullable(Of Single)())
        Me.Box142.Tag = ""
        Me.Box142.Top = 1.666667!
        Me.Box142.Width = 1.416667!
        '
        'Label143
        '
        Me.Label143.Height = 0.15625!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 5.083333!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label143.Tag = ""
        Me.Label143.Text = "Items 4 and 5 for State use only"
        Me.Label143.Top = 1.479167!
        Me.Label143.Width = 2.833333!
        '
        'Label144
        '
        Me.Label144.Height = 0.1666667!
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = 5.083333!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label144.Tag = ""
        Me.Label144.Text = "   4. Adjustment Number"
        Me.Label144.Top = 1.666667!
        Me.Label144.Width = 1.416667!
        '
        'Label145
        '
        Me.Label145.Height = 0.1666667!
        Me.Label145.HyperLink = Nothing
        Me.Label145.Left = 6.5!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label145.Tag = ""
        Me.Label145.Text = "   5. Reason Code"
        Me.Label145.Top = 1.666667!
        Me.Label145.Width = 1.416667!
        '
        'Label149
        '
        Me.Label149.Height = 0.1666667!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 1.34375!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label149.Tag = ""
        Me.Label149.Text = "         -              -   "
        Me.Label149.Top = 0.6666667!
        Me.Label149.Width = 1.15625!
        '
        'Label150
        '
        Me.Label150.Height = 0.1666667!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 2.697917!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label150.Tag = ""
        Me.Label150.Text = "Vendor Number:"
        Me.Label150.Top = 0.6666667!
        Me.Label150.Width = 0.9270833!
        '
        'Label151
        '
        Me.Label151.Height = 0.1458333!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 0.1666667!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label151.Tag = ""
        Me.Label151.Text = "Name"
        Me.Label151.Top = 1.1875!
        Me.Label151.Width = 0.375!
        '
        'Label152
        '
        Me.Label152.Height = 0.1770833!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 0.1666667!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label152.Tag = ""
        Me.Label152.Text = "Address"
        Me.Label152.Top = 1.583333!
        Me.Label152.Width = 0.5!
        '
        'Label153
        '
        Me.Label153.Height = 0.1666667!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 0.1666667!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label153.Tag = ""
        Me.Label153.Text = "City, State, Zip"
        Me.Label153.Top = 1.958333!
        Me.Label153.Width = 0.7916667!
        '
        'Line155
        '
        Me.Line155.Height = 0!
        Me.Line155.Left = 0.1666667!
        Me.Line155.LineWeight = 0!
        Me.Line155.Name = "Line155"
        Me.Line155.Tag = ""
        Me.Line155.Top = 1.59375!
        Me.Line155.Width = 3.686805!
        Me.Line155.X1 = 0.1666667!
        Me.Line155.X2 = 3.853472!
        Me.Line155.Y1 = 1.59375!
        Me.Line155.Y2 = 1.59375!
        '
        'txtMonth
        '
        Me.txtMonth.DataField = "ReportMonth"
        Me.txtMonth.Height = 0.25!
        Me.txtMonth.Left = 6.791667!
        Me.txtMonth.Name = "txtMonth"
        Me.txtMonth.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtMonth.Tag = ""
        Me.txtMonth.Text = "=Right$(""00"" & [Forms]![frptChildAndAdultCareFoodProgram]![cmbMonth],2)"
        Me.txtMonth.Top = 0.2916667!
        Me.txtMonth.Width = 0.375!
        '
        'txtYear
        '
        Me.txtYear.DataField = "ReportYear"
        Me.txtYear.Height = 0.25!
        Me.txtYear.Left = 7.302083!
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtYear.Tag = ""
        Me.txtYear.Text = "=[Forms]![frptChildAndAdultCareFoodProgram]![cmbYear]"
        Me.txtYear.Top = 0.2916667!
        Me.txtYear.Width = 0.5520833!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 5.4167!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 0.68!
        Me.CheckBox1.Width = 0.1667!
        '
        'CheckBox2
        '
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 5.417!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 0.906!
        Me.CheckBox2.Width = 0.1667!
        '
        'CheckBox3
        '
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 5.417!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 1.115!
        Me.CheckBox3.Width = 0.1667!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'ChildAdultCareFoodProgramReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptChildAndAdultCareFoodProgram]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub" &
    " Report_Open(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "End Su*/"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: itali" &
            "c", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumberFreeMeals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumberReducedMeals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumberBaseMeals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBreakFastFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLunchFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSupperFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSupplementsFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBreakFastReduced, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLunchReduced, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSupperReduced, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSupplementsReduced, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBreakFastBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLunchBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSupperBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSupplementsBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBreakFastTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLunchTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSupperTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSupplementsTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
