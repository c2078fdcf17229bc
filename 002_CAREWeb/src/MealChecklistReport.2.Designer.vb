Partial Class MealChecklistReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MealChecklistReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFoodProgramElegibilityStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.MealType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text1532 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1507 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1508 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1509 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1510 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1511 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1512 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1513 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1514 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1515 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1516 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1517 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1518 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1519 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1520 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1521 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1522 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1523 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1524 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1525 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1526 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1527 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1528 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1529 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1530 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1531 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box1535 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1537 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1538 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1539 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text1544 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1546 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Counter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box1684 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box1685 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.txtPrintDate = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.txtPageNumber = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.DetailHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.MealChecklistReport_Header = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.DetailFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox41 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox42 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox43 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox45 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox46 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox47 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox49 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox50 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox51 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox52 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox53 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox54 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox55 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox56 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox57 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox58 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox59 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox60 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox61 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape6 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape7 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape8 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape9 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox62 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape10 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.FoodProgramEligibilityStatusCodeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FoodProgramEligibilityStatusCodeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox36 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFoodProgramElegibilityStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MealType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1509, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1512, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1513, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1514, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1517, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1519, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1520, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1521, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1522, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1527, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1528, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1529, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1544, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1546, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Counter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'TextBox26
        '
        Me.TextBox26.DataField = "ProviderName"
        Me.TextBox26.Height = 0.271!
        Me.TextBox26.Left = 0.0!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "background-color: White; color: Black; font-size: 14pt; font-weight: bold; text-a" &
    "lign: center; ddo-char-set: 1"
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "Provider Name"
        Me.TextBox26.Top = 0.0!
        Me.TextBox26.Width = 9.0!
        '
        'TextBox27
        '
        Me.TextBox27.DataField = "ClassName"
        Me.TextBox27.Height = 0.2295!
        Me.TextBox27.Left = 0.0!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" &
    "lign: left; ddo-char-set: 1"
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = "ClassName"
        Me.TextBox27.Top = 0.0!
        Me.TextBox27.Width = 3.271!
        '
        'txtFoodProgramElegibilityStatus
        '
        Me.txtFoodProgramElegibilityStatus.DataField = "FoodProgramEligibilityStatus"
        Me.txtFoodProgramElegibilityStatus.Height = 0.2396!
        Me.txtFoodProgramElegibilityStatus.Left = 0.0!
        Me.txtFoodProgramElegibilityStatus.Name = "txtFoodProgramElegibilityStatus"
        Me.txtFoodProgramElegibilityStatus.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" &
    "lign: center; ddo-char-set: 1"
        Me.txtFoodProgramElegibilityStatus.Tag = ""
        Me.txtFoodProgramElegibilityStatus.Text = "FoodProgramEligibilityStatus"
        Me.txtFoodProgramElegibilityStatus.Top = 0.0!
        Me.txtFoodProgramElegibilityStatus.Width = 8.988001!
        '
        'MealType
        '
        Me.MealType.DataField = "MealType"
        Me.MealType.Height = 0.2295!
        Me.MealType.Left = 5.718!
        Me.MealType.Name = "MealType"
        Me.MealType.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" &
    "lign: right; ddo-char-set: 1"
        Me.MealType.Tag = ""
        Me.MealType.Text = "MealType"
        Me.MealType.Top = 0.0!
        Me.MealType.Width = 3.271!
        '
        'Label94
        '
        Me.Label94.Height = 0.2292!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 0.0!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-weight: bold; text-align: center"
        Me.Label94.Text = "Federal Food Program Meal Attendance Sheet"
        Me.Label94.Top = 0.271!
        Me.Label94.Width = 9.0!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text1532, Me.Text1507, Me.Text1508, Me.Text1509, Me.Text1510, Me.Text1511, Me.Text1512, Me.Text1513, Me.Text1514, Me.Text1515, Me.Text1516, Me.Text1517, Me.Text1518, Me.Text1519, Me.Text1520, Me.Text1521, Me.Text1522, Me.Text1523, Me.Text1524, Me.Text1525, Me.Text1526, Me.Text1527, Me.Text1528, Me.Text1529, Me.Text1530, Me.Text1531, Me.Box1535, Me.Box1537, Me.Box1538, Me.Box1539, Me.Text1544, Me.Text1546, Me.Counter, Me.Box1684, Me.Box1685})
        Me.Detail.Height = 0.1875!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Text1532
        '
        Me.Text1532.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1532.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1532.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1532.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1532.DataField = "LastName"
        Me.Text1532.Height = 0.1875!
        Me.Text1532.Left = 0.1770833!
        Me.Text1532.Name = "Text1532"
        Me.Text1532.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
        Me.Text1532.Tag = ""
        Me.Text1532.Text = "LastName"
        Me.Text1532.Top = 0.0!
        Me.Text1532.Width = 1.28125!
        '
        'Text1507
        '
        Me.Text1507.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1507.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1507.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1507.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1507.DataField = "Day1"
        Me.Text1507.Height = 0.1875!
        Me.Text1507.Left = 2.770833!
        Me.Text1507.Name = "Text1507"
        Me.Text1507.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1507.Tag = ""
        Me.Text1507.Text = "Day1"
        Me.Text1507.Top = 0.0!
        Me.Text1507.Width = 0.1805556!
        '
        'Text1508
        '
        Me.Text1508.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1508.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1508.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1508.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1508.DataField = "Day2"
        Me.Text1508.Height = 0.1875!
        Me.Text1508.Left = 2.957639!
        Me.Text1508.Name = "Text1508"
        Me.Text1508.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1508.Tag = ""
        Me.Text1508.Text = "Day2"
        Me.Text1508.Top = 0.0!
        Me.Text1508.Width = 0.1909722!
        '
        'Text1509
        '
        Me.Text1509.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1509.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1509.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1509.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1509.DataField = "Day3"
        Me.Text1509.Height = 0.1875!
        Me.Text1509.Left = 3.145833!
        Me.Text1509.Name = "Text1509"
        Me.Text1509.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1509.Tag = ""
        Me.Text1509.Text = "Day3"
        Me.Text1509.Top = 0.0!
        Me.Text1509.Width = 0.1805556!
        '
        'Text1510
        '
        Me.Text1510.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1510.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1510.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1510.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1510.DataField = "Day4"
        Me.Text1510.Height = 0.1875!
        Me.Text1510.Left = 3.322917!
        Me.Text1510.Name = "Text1510"
        Me.Text1510.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1510.Tag = ""
        Me.Text1510.Text = "Day4"
        Me.Text1510.Top = 0.0!
        Me.Text1510.Width = 0.1805556!
        '
        'Text1511
        '
        Me.Text1511.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1511.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1511.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1511.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1511.DataField = "Day5"
        Me.Text1511.Height = 0.1875!
        Me.Text1511.Left = 3.509722!
        Me.Text1511.Name = "Text1511"
        Me.Text1511.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1511.Tag = ""
        Me.Text1511.Text = "Day5"
        Me.Text1511.Top = 0.0!
        Me.Text1511.Width = 0.1805556!
        '
        'Text1512
        '
        Me.Text1512.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1512.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1512.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1512.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1512.DataField = "Day6"
        Me.Text1512.Height = 0.1875!
        Me.Text1512.Left = 3.864583!
        Me.Text1512.Name = "Text1512"
        Me.Text1512.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1512.Tag = ""
        Me.Text1512.Text = "Day6"
        Me.Text1512.Top = 0.0!
        Me.Text1512.Width = 0.1805556!
        '
        'Text1513
        '
        Me.Text1513.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1513.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1513.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1513.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1513.DataField = "Day7"
        Me.Text1513.Height = 0.1875!
        Me.Text1513.Left = 4.041667!
        Me.Text1513.Name = "Text1513"
        Me.Text1513.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1513.Tag = ""
        Me.Text1513.Text = "Day7"
        Me.Text1513.Top = 0.0!
        Me.Text1513.Width = 0.1909722!
        '
        'Text1514
        '
        Me.Text1514.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1514.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1514.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1514.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1514.DataField = "Day8"
        Me.Text1514.Height = 0.1875!
        Me.Text1514.Left = 4.229167!
        Me.Text1514.Name = "Text1514"
        Me.Text1514.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1514.Tag = ""
        Me.Text1514.Text = "Day8"
        Me.Text1514.Top = 0.0!
        Me.Text1514.Width = 0.1805556!
        '
        'Text1515
        '
        Me.Text1515.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1515.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1515.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1515.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1515.DataField = "Day9"
        Me.Text1515.Height = 0.1875!
        Me.Text1515.Left = 4.405556!
        Me.Text1515.Name = "Text1515"
        Me.Text1515.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1515.Tag = ""
        Me.Text1515.Text = "Day9"
        Me.Text1515.Top = 0.0!
        Me.Text1515.Width = 0.1805556!
        '
        'Text1516
        '
        Me.Text1516.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1516.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1516.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1516.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1516.DataField = "Day10"
        Me.Text1516.Height = 0.1875!
        Me.Text1516.Left = 4.582639!
        Me.Text1516.Name = "Text1516"
        Me.Text1516.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1516.Tag = ""
        Me.Text1516.Text = "Day10"
        Me.Text1516.Top = 0.0!
        Me.Text1516.Width = 0.1805556!
        '
        'Text1517
        '
        Me.Text1517.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1517.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1517.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1517.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1517.DataField = "Day11"
        Me.Text1517.Height = 0.1875!
        Me.Text1517.Left = 4.947917!
        Me.Text1517.Name = "Text1517"
        Me.Text1517.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1517.Tag = ""
        Me.Text1517.Text = "Day11"
        Me.Text1517.Top = 0.0!
        Me.Text1517.Width = 0.1805556!
        '
        'Text1518
        '
        Me.Text1518.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1518.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1518.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1518.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1518.DataField = "Day12"
        Me.Text1518.Height = 0.1875!
        Me.Text1518.Left = 5.125!
        Me.Text1518.Name = "Text1518"
        Me.Text1518.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1518.Tag = ""
        Me.Text1518.Text = "Day12"
        Me.Text1518.Top = 0.0!
        Me.Text1518.Width = 0.1909722!
        '
        'Text1519
        '
        Me.Text1519.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1519.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1519.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1519.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1519.DataField = "Day13"
        Me.Text1519.Height = 0.1875!
        Me.Text1519.Left = 5.3125!
        Me.Text1519.Name = "Text1519"
        Me.Text1519.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1519.Tag = ""
        Me.Text1519.Text = "Day13"
        Me.Text1519.Top = 0.0!
        Me.Text1519.Width = 0.1805556!
        '
        'Text1520
        '
        Me.Text1520.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1520.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1520.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1520.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1520.DataField = "Day14"
        Me.Text1520.Height = 0.1875!
        Me.Text1520.Left = 5.489583!
        Me.Text1520.Name = "Text1520"
        Me.Text1520.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1520.Tag = ""
        Me.Text1520.Text = "Day14"
        Me.Text1520.Top = 0.0!
        Me.Text1520.Width = 0.1805556!
        '
        'Text1521
        '
        Me.Text1521.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1521.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1521.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1521.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1521.DataField = "Day15"
        Me.Text1521.Height = 0.1875!
        Me.Text1521.Left = 5.677083!
        Me.Text1521.Name = "Text1521"
        Me.Text1521.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1521.Tag = ""
        Me.Text1521.Text = "Day15"
        Me.Text1521.Top = 0.0!
        Me.Text1521.Width = 0.1805556!
        '
        'Text1522
        '
        Me.Text1522.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1522.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1522.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1522.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1522.DataField = "Day16"
        Me.Text1522.Height = 0.1875!
        Me.Text1522.Left = 6.030556!
        Me.Text1522.Name = "Text1522"
        Me.Text1522.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1522.Tag = ""
        Me.Text1522.Text = "Day16"
        Me.Text1522.Top = 0.0!
        Me.Text1522.Width = 0.1805556!
        '
        'Text1523
        '
        Me.Text1523.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1523.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1523.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1523.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1523.DataField = "Day17"
        Me.Text1523.Height = 0.1875!
        Me.Text1523.Left = 6.218056!
        Me.Text1523.Name = "Text1523"
        Me.Text1523.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1523.Tag = ""
        Me.Text1523.Text = "Day17"
        Me.Text1523.Top = 0.0!
        Me.Text1523.Width = 0.1805556!
        '
        'Text1524
        '
        Me.Text1524.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1524.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1524.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1524.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1524.DataField = "Day18"
        Me.Text1524.Height = 0.1875!
        Me.Text1524.Left = 6.395833!
        Me.Text1524.Name = "Text1524"
        Me.Text1524.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1524.Tag = ""
        Me.Text1524.Text = "Day18"
        Me.Text1524.Top = 0.0!
        Me.Text1524.Width = 0.1805556!
        '
        'Text1525
        '
        Me.Text1525.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1525.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1525.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1525.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1525.DataField = "Day19"
        Me.Text1525.Height = 0.1875!
        Me.Text1525.Left = 6.572917!
        Me.Text1525.Name = "Text1525"
        Me.Text1525.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1525.Tag = ""
        Me.Text1525.Text = "Day19"
        Me.Text1525.Top = 0.0!
        Me.Text1525.Width = 0.1805556!
        '
        'Text1526
        '
        Me.Text1526.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1526.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1526.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1526.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1526.DataField = "Day20"
        Me.Text1526.Height = 0.1875!
        Me.Text1526.Left = 6.759722!
        Me.Text1526.Name = "Text1526"
        Me.Text1526.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1526.Tag = ""
        Me.Text1526.Text = "Day20"
        Me.Text1526.Top = 0.0!
        Me.Text1526.Width = 0.1805556!
        '
        'Text1527
        '
        Me.Text1527.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1527.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1527.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1527.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1527.DataField = "Day21"
        Me.Text1527.Height = 0.1875!
        Me.Text1527.Left = 7.114583!
        Me.Text1527.Name = "Text1527"
        Me.Text1527.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1527.Tag = ""
        Me.Text1527.Text = "Day21"
        Me.Text1527.Top = 0.0!
        Me.Text1527.Width = 0.1805556!
        '
        'Text1528
        '
        Me.Text1528.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1528.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1528.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1528.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1528.DataField = "Day22"
        Me.Text1528.Height = 0.1875!
        Me.Text1528.Left = 7.302083!
        Me.Text1528.Name = "Text1528"
        Me.Text1528.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1528.Tag = ""
        Me.Text1528.Text = "Day22"
        Me.Text1528.Top = 0.0!
        Me.Text1528.Width = 0.1805556!
        '
        'Text1529
        '
        Me.Text1529.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1529.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1529.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1529.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1529.DataField = "Day23"
        Me.Text1529.Height = 0.1875!
        Me.Text1529.Left = 7.479167!
        Me.Text1529.Name = "Text1529"
        Me.Text1529.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1529.Tag = ""
        Me.Text1529.Text = "Day23"
        Me.Text1529.Top = 0.0!
        Me.Text1529.Width = 0.1805556!
        '
        'Text1530
        '
        Me.Text1530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1530.DataField = "Day24"
        Me.Text1530.Height = 0.1875!
        Me.Text1530.Left = 7.655556!
        Me.Text1530.Name = "Text1530"
        Me.Text1530.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1530.Tag = ""
        Me.Text1530.Text = "Day24"
        Me.Text1530.Top = 0.0!
        Me.Text1530.Width = 0.1805556!
        '
        'Text1531
        '
        Me.Text1531.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1531.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1531.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1531.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1531.DataField = "Day25"
        Me.Text1531.Height = 0.1875!
        Me.Text1531.Left = 7.84375!
        Me.Text1531.Name = "Text1531"
        Me.Text1531.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1531.Tag = ""
        Me.Text1531.Text = "Day25"
        Me.Text1531.Top = 0.0!
        Me.Text1531.Width = 0.1805556!
        '
        'Box1535
        '
        Me.Box1535.BackColor = System.Drawing.Color.Silver
        Me.Box1535.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1535.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1535.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1535.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1535.Height = 0.1875!
        Me.Box1535.Left = 3.6875!
        Me.Box1535.Name = "Box1535"
        Me.Box1535.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1535.Tag = ""
        Me.Box1535.Top = 0.0!
        Me.Box1535.Width = 0.1805556!
        '
        'Box1537
        '
        Me.Box1537.BackColor = System.Drawing.Color.Silver
        Me.Box1537.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1537.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1537.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1537.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1537.Height = 0.1875!
        Me.Box1537.Left = 4.770833!
        Me.Box1537.Name = "Box1537"
        Me.Box1537.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1537.Tag = ""
        Me.Box1537.Top = 0.0!
        Me.Box1537.Width = 0.1805556!
        '
        'Box1538
        '
        Me.Box1538.BackColor = System.Drawing.Color.Silver
        Me.Box1538.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1538.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1538.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1538.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1538.Height = 0.1875!
        Me.Box1538.Left = 5.854167!
        Me.Box1538.Name = "Box1538"
        Me.Box1538.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1538.Tag = ""
        Me.Box1538.Top = 0.0!
        Me.Box1538.Width = 0.1805556!
        '
        'Box1539
        '
        Me.Box1539.BackColor = System.Drawing.Color.Silver
        Me.Box1539.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1539.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1539.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1539.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1539.Height = 0.1875!
        Me.Box1539.Left = 6.9375!
        Me.Box1539.Name = "Box1539"
        Me.Box1539.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1539.Tag = ""
        Me.Box1539.Top = 0.0!
        Me.Box1539.Width = 0.1805556!
        '
        'Text1544
        '
        Me.Text1544.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1544.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1544.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1544.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1544.Height = 0.1875!
        Me.Text1544.Left = 8.207639!
        Me.Text1544.Name = "Text1544"
        Me.Text1544.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Text1544.Tag = ""
        Me.Text1544.Text = Nothing
        Me.Text1544.Top = 0.0!
        Me.Text1544.Width = 0.7805555!
        '
        'Text1546
        '
        Me.Text1546.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1546.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1546.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1546.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1546.DataField = "FirstName"
        Me.Text1546.Height = 0.1875!
        Me.Text1546.Left = 1.458333!
        Me.Text1546.Name = "Text1546"
        Me.Text1546.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left"
        Me.Text1546.Tag = ""
        Me.Text1546.Text = "FirstName"
        Me.Text1546.Top = 0.0!
        Me.Text1546.Width = 1.135417!
        '
        'Counter
        '
        Me.Counter.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Counter.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Counter.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Counter.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Counter.DataField = "LastName"
        Me.Counter.Height = 0.1875!
        Me.Counter.Left = 0.0!
        Me.Counter.Name = "Counter"
        Me.Counter.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.Counter.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Counter.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.Counter.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Counter.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Counter.Tag = ""
        Me.Counter.Text = Nothing
        Me.Counter.Top = 0.0!
        Me.Counter.Width = 0.1770833!
        '
        'Box1684
        '
        Me.Box1684.BackColor = System.Drawing.Color.Silver
        Me.Box1684.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1684.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1684.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1684.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1684.Height = 0.1875!
        Me.Box1684.Left = 8.020833!
        Me.Box1684.Name = "Box1684"
        Me.Box1684.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1684.Tag = ""
        Me.Box1684.Top = 0.0!
        Me.Box1684.Width = 0.1805556!
        '
        'Box1685
        '
        Me.Box1685.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1685.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1685.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1685.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1685.Height = 0.1875!
        Me.Box1685.Left = 2.59375!
        Me.Box1685.Name = "Box1685"
        Me.Box1685.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1685.Tag = ""
        Me.Box1685.Top = 0.0!
        Me.Box1685.Width = 0.1805556!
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
        Me.txtPrintDate.Left = 0.0!
        Me.txtPrintDate.Name = "txtPrintDate"
        Me.txtPrintDate.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal"
        Me.txtPrintDate.Top = 0.0!
        Me.txtPrintDate.Width = 4.562!
        '
        'txtPageNumber
        '
        Me.txtPageNumber.FormatString = "Page {PageNumber} of {PageCount}"
        Me.txtPageNumber.Height = 0.2!
        Me.txtPageNumber.Left = 5.425!
        Me.txtPageNumber.Name = "txtPageNumber"
        Me.txtPageNumber.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: right"
        Me.txtPageNumber.Top = 0.0!
        Me.txtPageNumber.Width = 3.563!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.121708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.01666667!
        Me.Label119.Width = 0.7565833!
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
        'DetailHeader
        '
        Me.DetailHeader.Height = 0.0!
        Me.DetailHeader.Name = "DetailHeader"
        Me.DetailHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.All
        '
        'MealChecklistReport_Header
        '
        Me.MealChecklistReport_Header.CloseBorder = False
        Me.MealChecklistReport_Header.Height = 0.1868!
        Me.MealChecklistReport_Header.Left = 0.0!
        Me.MealChecklistReport_Header.Name = "MealChecklistReport_Header"
        Me.MealChecklistReport_Header.Report = Nothing
        Me.MealChecklistReport_Header.ReportName = "MealChecklistReport_Header"
        Me.MealChecklistReport_Header.Top = 0.24!
        Me.MealChecklistReport_Header.Width = 9.0!
        '
        'DetailFooter
        '
        Me.DetailFooter.Height = 0.0!
        Me.DetailFooter.Name = "DetailFooter"
        Me.DetailFooter.Visible = False
        '
        'TextBox34
        '
        Me.TextBox34.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.DataField = "FoodProgramEligibilityStatusDisplay"
        Me.TextBox34.Height = 0.1875!
        Me.TextBox34.Left = 0.0!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Style = "background-color: Silver; color: Black; font-weight: bold; text-align: left"
        Me.TextBox34.Tag = ""
        Me.TextBox34.Text = "FoodProgramEligibilityStatusDisplay"
        Me.TextBox34.Top = 0.063!
        Me.TextBox34.Width = 2.781445!
        '
        'TextBox35
        '
        Me.TextBox35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Height = 0.1875!
        Me.TextBox35.Left = 0.0!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Style = "background-color: Silver; color: Black; font-weight: bold; text-align: left"
        Me.TextBox35.Tag = ""
        Me.TextBox35.Text = "Totals:"
        Me.TextBox35.Top = 0.06200001!
        Me.TextBox35.Width = 2.781445!
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox27, Me.MealType})
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox35, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.Shape6, Me.Shape7, Me.Shape8, Me.Shape9, Me.TextBox62, Me.Shape10})
        Me.ClassroomIDFooter.Height = 0.26045!
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        Me.ClassroomIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'TextBox37
        '
        Me.TextBox37.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox37.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox37.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox37.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox37.DataField = "Day1"
        Me.TextBox37.Height = 0.1875!
        Me.TextBox37.Left = 2.770749!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox37.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox37.Tag = ""
        Me.TextBox37.Text = "Day1"
        Me.TextBox37.Top = 0.06200001!
        Me.TextBox37.Width = 0.1805556!
        '
        'TextBox38
        '
        Me.TextBox38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox38.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox38.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox38.DataField = "Day2"
        Me.TextBox38.Height = 0.1875!
        Me.TextBox38.Left = 2.957555!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox38.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox38.Tag = ""
        Me.TextBox38.Text = "Day2"
        Me.TextBox38.Top = 0.06200001!
        Me.TextBox38.Width = 0.1909722!
        '
        'TextBox39
        '
        Me.TextBox39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox39.DataField = "Day3"
        Me.TextBox39.Height = 0.1875!
        Me.TextBox39.Left = 3.145749!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox39.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox39.Tag = ""
        Me.TextBox39.Text = "Day3"
        Me.TextBox39.Top = 0.06200001!
        Me.TextBox39.Width = 0.1805556!
        '
        'TextBox40
        '
        Me.TextBox40.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.DataField = "Day4"
        Me.TextBox40.Height = 0.1875!
        Me.TextBox40.Left = 3.322833!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox40.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox40.Tag = ""
        Me.TextBox40.Text = "Day4"
        Me.TextBox40.Top = 0.06200001!
        Me.TextBox40.Width = 0.1805556!
        '
        'TextBox41
        '
        Me.TextBox41.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.DataField = "Day5"
        Me.TextBox41.Height = 0.1875!
        Me.TextBox41.Left = 3.509638!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox41.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox41.Tag = ""
        Me.TextBox41.Text = "Day5"
        Me.TextBox41.Top = 0.06200001!
        Me.TextBox41.Width = 0.1805556!
        '
        'TextBox42
        '
        Me.TextBox42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.DataField = "Day6"
        Me.TextBox42.Height = 0.1875!
        Me.TextBox42.Left = 3.864499!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox42.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox42.Tag = ""
        Me.TextBox42.Text = "Day6"
        Me.TextBox42.Top = 0.06200001!
        Me.TextBox42.Width = 0.1805556!
        '
        'TextBox43
        '
        Me.TextBox43.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox43.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox43.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox43.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox43.DataField = "Day7"
        Me.TextBox43.Height = 0.1875!
        Me.TextBox43.Left = 4.041583!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox43.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox43.Tag = ""
        Me.TextBox43.Text = "Day7"
        Me.TextBox43.Top = 0.06200001!
        Me.TextBox43.Width = 0.1909722!
        '
        'TextBox44
        '
        Me.TextBox44.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox44.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox44.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox44.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox44.DataField = "Day8"
        Me.TextBox44.Height = 0.1875!
        Me.TextBox44.Left = 4.229083!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox44.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox44.Tag = ""
        Me.TextBox44.Text = "Day8"
        Me.TextBox44.Top = 0.06200001!
        Me.TextBox44.Width = 0.1805556!
        '
        'TextBox45
        '
        Me.TextBox45.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox45.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox45.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox45.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox45.DataField = "Day9"
        Me.TextBox45.Height = 0.1875!
        Me.TextBox45.Left = 4.405472!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox45.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox45.Tag = ""
        Me.TextBox45.Text = "Day9"
        Me.TextBox45.Top = 0.06200001!
        Me.TextBox45.Width = 0.1805556!
        '
        'TextBox46
        '
        Me.TextBox46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox46.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox46.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox46.DataField = "Day10"
        Me.TextBox46.Height = 0.1875!
        Me.TextBox46.Left = 4.582555!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox46.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox46.Tag = ""
        Me.TextBox46.Text = "Day10"
        Me.TextBox46.Top = 0.06200001!
        Me.TextBox46.Width = 0.1805556!
        '
        'TextBox47
        '
        Me.TextBox47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox47.DataField = "Day11"
        Me.TextBox47.Height = 0.1875!
        Me.TextBox47.Left = 4.947833!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox47.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox47.Tag = ""
        Me.TextBox47.Text = "Day11"
        Me.TextBox47.Top = 0.06200001!
        Me.TextBox47.Width = 0.1805556!
        '
        'TextBox48
        '
        Me.TextBox48.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox48.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox48.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox48.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox48.DataField = "Day12"
        Me.TextBox48.Height = 0.1875!
        Me.TextBox48.Left = 5.124916!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox48.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox48.Tag = ""
        Me.TextBox48.Text = "Day12"
        Me.TextBox48.Top = 0.06200001!
        Me.TextBox48.Width = 0.1909722!
        '
        'TextBox49
        '
        Me.TextBox49.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox49.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox49.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox49.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox49.DataField = "Day13"
        Me.TextBox49.Height = 0.1875!
        Me.TextBox49.Left = 5.312416!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox49.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox49.Tag = ""
        Me.TextBox49.Text = "Day13"
        Me.TextBox49.Top = 0.06200001!
        Me.TextBox49.Width = 0.1805556!
        '
        'TextBox50
        '
        Me.TextBox50.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox50.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox50.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox50.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox50.DataField = "Day14"
        Me.TextBox50.Height = 0.1875!
        Me.TextBox50.Left = 5.4895!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox50.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox50.Tag = ""
        Me.TextBox50.Text = "Day14"
        Me.TextBox50.Top = 0.06200001!
        Me.TextBox50.Width = 0.1805556!
        '
        'TextBox51
        '
        Me.TextBox51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox51.DataField = "Day15"
        Me.TextBox51.Height = 0.1875!
        Me.TextBox51.Left = 5.677!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox51.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox51.Tag = ""
        Me.TextBox51.Text = "Day15"
        Me.TextBox51.Top = 0.06200001!
        Me.TextBox51.Width = 0.1805556!
        '
        'TextBox52
        '
        Me.TextBox52.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox52.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox52.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox52.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox52.DataField = "Day16"
        Me.TextBox52.Height = 0.1875!
        Me.TextBox52.Left = 6.030473!
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox52.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox52.Tag = ""
        Me.TextBox52.Text = "Day16"
        Me.TextBox52.Top = 0.06200001!
        Me.TextBox52.Width = 0.1805556!
        '
        'TextBox53
        '
        Me.TextBox53.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox53.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox53.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox53.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox53.DataField = "Day17"
        Me.TextBox53.Height = 0.1875!
        Me.TextBox53.Left = 6.217973!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox53.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox53.Tag = ""
        Me.TextBox53.Text = "Day17"
        Me.TextBox53.Top = 0.06200001!
        Me.TextBox53.Width = 0.1805556!
        '
        'TextBox54
        '
        Me.TextBox54.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox54.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox54.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox54.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox54.DataField = "Day18"
        Me.TextBox54.Height = 0.1875!
        Me.TextBox54.Left = 6.39575!
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox54.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox54.Tag = ""
        Me.TextBox54.Text = "Day18"
        Me.TextBox54.Top = 0.06200001!
        Me.TextBox54.Width = 0.1805556!
        '
        'TextBox55
        '
        Me.TextBox55.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox55.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox55.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox55.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox55.DataField = "Day19"
        Me.TextBox55.Height = 0.1875!
        Me.TextBox55.Left = 6.572832!
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox55.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox55.Tag = ""
        Me.TextBox55.Text = "Day19"
        Me.TextBox55.Top = 0.06200001!
        Me.TextBox55.Width = 0.1805556!
        '
        'TextBox56
        '
        Me.TextBox56.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox56.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox56.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox56.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox56.DataField = "Day20"
        Me.TextBox56.Height = 0.1875!
        Me.TextBox56.Left = 6.759639!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox56.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox56.Tag = ""
        Me.TextBox56.Text = "Day20"
        Me.TextBox56.Top = 0.06200001!
        Me.TextBox56.Width = 0.1805556!
        '
        'TextBox57
        '
        Me.TextBox57.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox57.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox57.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox57.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox57.DataField = "Day21"
        Me.TextBox57.Height = 0.1875!
        Me.TextBox57.Left = 7.1145!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox57.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox57.Tag = ""
        Me.TextBox57.Text = "Day21"
        Me.TextBox57.Top = 0.06200001!
        Me.TextBox57.Width = 0.1805556!
        '
        'TextBox58
        '
        Me.TextBox58.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox58.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox58.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox58.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox58.DataField = "Day22"
        Me.TextBox58.Height = 0.1875!
        Me.TextBox58.Left = 7.302!
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox58.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox58.Tag = ""
        Me.TextBox58.Text = "Day22"
        Me.TextBox58.Top = 0.06200001!
        Me.TextBox58.Width = 0.1805556!
        '
        'TextBox59
        '
        Me.TextBox59.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox59.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox59.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox59.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox59.DataField = "Day23"
        Me.TextBox59.Height = 0.1875!
        Me.TextBox59.Left = 7.479083!
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox59.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox59.Tag = ""
        Me.TextBox59.Text = "Day23"
        Me.TextBox59.Top = 0.06200001!
        Me.TextBox59.Width = 0.1805556!
        '
        'TextBox60
        '
        Me.TextBox60.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox60.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox60.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox60.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox60.DataField = "Day24"
        Me.TextBox60.Height = 0.1875!
        Me.TextBox60.Left = 7.655472!
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox60.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox60.Tag = ""
        Me.TextBox60.Text = "Day24"
        Me.TextBox60.Top = 0.06200001!
        Me.TextBox60.Width = 0.1805556!
        '
        'TextBox61
        '
        Me.TextBox61.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox61.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox61.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox61.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox61.DataField = "Day25"
        Me.TextBox61.Height = 0.1875!
        Me.TextBox61.Left = 7.843667!
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox61.SummaryGroup = "ClassroomIDHeader"
        Me.TextBox61.Tag = ""
        Me.TextBox61.Text = "Day25"
        Me.TextBox61.Top = 0.06200001!
        Me.TextBox61.Width = 0.1805556!
        '
        'Shape6
        '
        Me.Shape6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Height = 0.1875!
        Me.Shape6.Left = 3.687416!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape6.Tag = ""
        Me.Shape6.Top = 0.06200001!
        Me.Shape6.Width = 0.1805556!
        '
        'Shape7
        '
        Me.Shape7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Height = 0.1875!
        Me.Shape7.Left = 4.77075!
        Me.Shape7.Name = "Shape7"
        Me.Shape7.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape7.Tag = ""
        Me.Shape7.Top = 0.06200001!
        Me.Shape7.Width = 0.1805556!
        '
        'Shape8
        '
        Me.Shape8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape8.Height = 0.1875!
        Me.Shape8.Left = 5.854082!
        Me.Shape8.Name = "Shape8"
        Me.Shape8.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape8.Tag = ""
        Me.Shape8.Top = 0.06200001!
        Me.Shape8.Width = 0.1805556!
        '
        'Shape9
        '
        Me.Shape9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape9.Height = 0.1875!
        Me.Shape9.Left = 6.937417!
        Me.Shape9.Name = "Shape9"
        Me.Shape9.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape9.Tag = ""
        Me.Shape9.Top = 0.06200001!
        Me.Shape9.Width = 0.1805556!
        '
        'TextBox62
        '
        Me.TextBox62.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox62.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox62.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox62.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox62.Height = 0.1875!
        Me.TextBox62.Left = 8.207556!
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox62.Tag = ""
        Me.TextBox62.Text = Nothing
        Me.TextBox62.Top = 0.06200001!
        Me.TextBox62.Width = 0.7805555!
        '
        'Shape10
        '
        Me.Shape10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape10.Height = 0.1875!
        Me.Shape10.Left = 8.02075!
        Me.Shape10.Name = "Shape10"
        Me.Shape10.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape10.Tag = ""
        Me.Shape10.Top = 0.06200001!
        Me.Shape10.Width = 0.1805556!
        '
        'FoodProgramEligibilityStatusCodeHeader
        '
        Me.FoodProgramEligibilityStatusCodeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFoodProgramElegibilityStatus, Me.MealChecklistReport_Header})
        Me.FoodProgramEligibilityStatusCodeHeader.DataField = "FoodProgramEligibilityStatusCode"
        Me.FoodProgramEligibilityStatusCodeHeader.Height = 0.427!
        Me.FoodProgramEligibilityStatusCodeHeader.Name = "FoodProgramEligibilityStatusCodeHeader"
        '
        'FoodProgramEligibilityStatusCodeFooter
        '
        Me.FoodProgramEligibilityStatusCodeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox34, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.Shape1, Me.Shape2, Me.Shape3, Me.Shape4, Me.TextBox36, Me.Shape5})
        Me.FoodProgramEligibilityStatusCodeFooter.Height = 0.26045!
        Me.FoodProgramEligibilityStatusCodeFooter.Name = "FoodProgramEligibilityStatusCodeFooter"
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.DataField = "Day1"
        Me.TextBox6.Height = 0.1875!
        Me.TextBox6.Left = 2.771277!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox6.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Day1"
        Me.TextBox6.Top = 0.063!
        Me.TextBox6.Width = 0.1805556!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.DataField = "Day2"
        Me.TextBox7.Height = 0.1875!
        Me.TextBox7.Left = 2.958083!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox7.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "Day2"
        Me.TextBox7.Top = 0.063!
        Me.TextBox7.Width = 0.1909722!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.DataField = "Day3"
        Me.TextBox8.Height = 0.1875!
        Me.TextBox8.Left = 3.146277!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox8.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Day3"
        Me.TextBox8.Top = 0.063!
        Me.TextBox8.Width = 0.1805556!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.DataField = "Day4"
        Me.TextBox9.Height = 0.1875!
        Me.TextBox9.Left = 3.323361!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox9.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "Day4"
        Me.TextBox9.Top = 0.063!
        Me.TextBox9.Width = 0.1805556!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.DataField = "Day5"
        Me.TextBox10.Height = 0.1875!
        Me.TextBox10.Left = 3.510166!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox10.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "Day5"
        Me.TextBox10.Top = 0.063!
        Me.TextBox10.Width = 0.1805556!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.DataField = "Day6"
        Me.TextBox11.Height = 0.1875!
        Me.TextBox11.Left = 3.865027!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox11.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "Day6"
        Me.TextBox11.Top = 0.063!
        Me.TextBox11.Width = 0.1805556!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.DataField = "Day7"
        Me.TextBox12.Height = 0.1875!
        Me.TextBox12.Left = 4.04211!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox12.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "Day7"
        Me.TextBox12.Top = 0.063!
        Me.TextBox12.Width = 0.1909722!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.DataField = "Day8"
        Me.TextBox13.Height = 0.1875!
        Me.TextBox13.Left = 4.22961!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox13.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "Day8"
        Me.TextBox13.Top = 0.063!
        Me.TextBox13.Width = 0.1805556!
        '
        'TextBox14
        '
        Me.TextBox14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.DataField = "Day9"
        Me.TextBox14.Height = 0.1875!
        Me.TextBox14.Left = 4.406!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox14.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "Day9"
        Me.TextBox14.Top = 0.063!
        Me.TextBox14.Width = 0.1805556!
        '
        'TextBox15
        '
        Me.TextBox15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.DataField = "Day10"
        Me.TextBox15.Height = 0.1875!
        Me.TextBox15.Left = 4.583083!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox15.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "Day10"
        Me.TextBox15.Top = 0.063!
        Me.TextBox15.Width = 0.1805556!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.DataField = "Day11"
        Me.TextBox16.Height = 0.1875!
        Me.TextBox16.Left = 4.94836!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox16.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "Day11"
        Me.TextBox16.Top = 0.063!
        Me.TextBox16.Width = 0.1805556!
        '
        'TextBox17
        '
        Me.TextBox17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.DataField = "Day12"
        Me.TextBox17.Height = 0.1875!
        Me.TextBox17.Left = 5.125444!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox17.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "Day12"
        Me.TextBox17.Top = 0.063!
        Me.TextBox17.Width = 0.1909722!
        '
        'TextBox18
        '
        Me.TextBox18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.DataField = "Day13"
        Me.TextBox18.Height = 0.1875!
        Me.TextBox18.Left = 5.312944!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox18.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "Day13"
        Me.TextBox18.Top = 0.063!
        Me.TextBox18.Width = 0.1805556!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.DataField = "Day14"
        Me.TextBox19.Height = 0.1875!
        Me.TextBox19.Left = 5.490027!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox19.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "Day14"
        Me.TextBox19.Top = 0.063!
        Me.TextBox19.Width = 0.1805556!
        '
        'TextBox20
        '
        Me.TextBox20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.DataField = "Day15"
        Me.TextBox20.Height = 0.1875!
        Me.TextBox20.Left = 5.677527!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox20.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "Day15"
        Me.TextBox20.Top = 0.063!
        Me.TextBox20.Width = 0.1805556!
        '
        'TextBox21
        '
        Me.TextBox21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.DataField = "Day16"
        Me.TextBox21.Height = 0.1875!
        Me.TextBox21.Left = 6.031!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox21.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = "Day16"
        Me.TextBox21.Top = 0.063!
        Me.TextBox21.Width = 0.1805556!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.DataField = "Day17"
        Me.TextBox22.Height = 0.1875!
        Me.TextBox22.Left = 6.2185!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox22.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "Day17"
        Me.TextBox22.Top = 0.063!
        Me.TextBox22.Width = 0.1805556!
        '
        'TextBox23
        '
        Me.TextBox23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox23.DataField = "Day18"
        Me.TextBox23.Height = 0.1875!
        Me.TextBox23.Left = 6.396277!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox23.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "Day18"
        Me.TextBox23.Top = 0.063!
        Me.TextBox23.Width = 0.1805556!
        '
        'TextBox24
        '
        Me.TextBox24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.DataField = "Day19"
        Me.TextBox24.Height = 0.1875!
        Me.TextBox24.Left = 6.57336!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox24.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "Day19"
        Me.TextBox24.Top = 0.063!
        Me.TextBox24.Width = 0.1805556!
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.DataField = "Day20"
        Me.TextBox25.Height = 0.1875!
        Me.TextBox25.Left = 6.760166!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox25.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox25.Tag = ""
        Me.TextBox25.Text = "Day20"
        Me.TextBox25.Top = 0.063!
        Me.TextBox25.Width = 0.1805556!
        '
        'TextBox29
        '
        Me.TextBox29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.DataField = "Day21"
        Me.TextBox29.Height = 0.1875!
        Me.TextBox29.Left = 7.115027!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox29.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox29.Tag = ""
        Me.TextBox29.Text = "Day21"
        Me.TextBox29.Top = 0.063!
        Me.TextBox29.Width = 0.1805556!
        '
        'TextBox30
        '
        Me.TextBox30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.DataField = "Day22"
        Me.TextBox30.Height = 0.1875!
        Me.TextBox30.Left = 7.302527!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox30.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox30.Tag = ""
        Me.TextBox30.Text = "Day22"
        Me.TextBox30.Top = 0.063!
        Me.TextBox30.Width = 0.1805556!
        '
        'TextBox31
        '
        Me.TextBox31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.DataField = "Day23"
        Me.TextBox31.Height = 0.1875!
        Me.TextBox31.Left = 7.47961!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox31.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox31.Tag = ""
        Me.TextBox31.Text = "Day23"
        Me.TextBox31.Top = 0.063!
        Me.TextBox31.Width = 0.1805556!
        '
        'TextBox32
        '
        Me.TextBox32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.DataField = "Day24"
        Me.TextBox32.Height = 0.1875!
        Me.TextBox32.Left = 7.656!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox32.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox32.Tag = ""
        Me.TextBox32.Text = "Day24"
        Me.TextBox32.Top = 0.063!
        Me.TextBox32.Width = 0.1805556!
        '
        'TextBox33
        '
        Me.TextBox33.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.DataField = "Day25"
        Me.TextBox33.Height = 0.1875!
        Me.TextBox33.Left = 7.844194!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox33.SummaryGroup = "FoodProgramEligibilityStatusCodeHeader"
        Me.TextBox33.Tag = ""
        Me.TextBox33.Text = "Day25"
        Me.TextBox33.Top = 0.063!
        Me.TextBox33.Width = 0.1805556!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Silver
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.1875!
        Me.Shape1.Left = 3.687944!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.063!
        Me.Shape1.Width = 0.1805556!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.Silver
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.1875!
        Me.Shape2.Left = 4.771277!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 0.063!
        Me.Shape2.Width = 0.1805556!
        '
        'Shape3
        '
        Me.Shape3.BackColor = System.Drawing.Color.Silver
        Me.Shape3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Height = 0.1875!
        Me.Shape3.Left = 5.85461!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Tag = ""
        Me.Shape3.Top = 0.063!
        Me.Shape3.Width = 0.1805556!
        '
        'Shape4
        '
        Me.Shape4.BackColor = System.Drawing.Color.Silver
        Me.Shape4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Height = 0.1875!
        Me.Shape4.Left = 6.937944!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Tag = ""
        Me.Shape4.Top = 0.063!
        Me.Shape4.Width = 0.1805556!
        '
        'TextBox36
        '
        Me.TextBox36.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox36.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox36.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox36.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox36.Height = 0.1875!
        Me.TextBox36.Left = 8.208083!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center"
        Me.TextBox36.Tag = ""
        Me.TextBox36.Text = Nothing
        Me.TextBox36.Top = 0.063!
        Me.TextBox36.Width = 0.7805555!
        '
        'Shape5
        '
        Me.Shape5.BackColor = System.Drawing.Color.Silver
        Me.Shape5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Height = 0.1875!
        Me.Shape5.Left = 8.021277!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape5.Tag = ""
        Me.Shape5.Top = 0.063!
        Me.Shape5.Width = 0.1805556!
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
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox26, Me.Label94})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.469!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'ClassNameHeader
        '
        Me.ClassNameHeader.DataField = "ClassName"
        Me.ClassNameHeader.Height = 0.0!
        Me.ClassNameHeader.Name = "ClassNameHeader"
        '
        'ClassNameFooter
        '
        Me.ClassNameFooter.Height = 0.0!
        Me.ClassNameFooter.Name = "ClassNameFooter"
        '
        'MealChecklistReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptMealChecklist]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 9.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.ClassNameHeader)
        Me.Sections.Add(Me.FoodProgramEligibilityStatusCodeHeader)
        Me.Sections.Add(Me.DetailHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.DetailFooter)
        Me.Sections.Add(Me.FoodProgramEligibilityStatusCodeFooter)
        Me.Sections.Add(Me.ClassNameFooter)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Hea" &
            "ding2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodProgramElegibilityStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MealType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1507, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1509, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1512, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1513, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1514, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1515, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1516, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1517, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1518, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1519, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1520, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1521, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1522, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1523, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1525, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1526, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1527, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1528, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1529, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1530, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1531, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1544, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1546, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Counter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
