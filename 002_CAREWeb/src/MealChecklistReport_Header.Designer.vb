<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MealChecklistReport_Header
    Inherits GrapeCity.ActiveReports.SectionReport

  Public Sub New()
    MyBase.New()
    InitializeComponent()
  End Sub

  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

    Friend WithEvents Label1548 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Text1507 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1508 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1509 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1510 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1511 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1512 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1513 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1514 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1515 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1516 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1517 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1518 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1519 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1520 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1521 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1522 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1523 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1524 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1525 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1526 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1527 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1528 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1529 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1530 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text1531 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Box1536 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Friend WithEvents Box1538 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Friend WithEvents Box1539 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Friend WithEvents Box1540 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Friend WithEvents Label1550 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1551 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Text1552 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Box1684 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Friend WithEvents Box1554 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
  Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
  Private WithEvents LabelHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Friend WithEvents Label1547 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1435 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1436 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1437 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1438 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1439 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1462 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1463 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1464 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1465 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1466 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1467 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1468 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1469 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1470 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1471 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1472 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1473 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1474 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1475 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1476 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1477 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1478 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1479 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1480 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Label1481 As GrapeCity.ActiveReports.SectionReportModel.Label
  Friend WithEvents Box1535 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Friend WithEvents Box1543 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Friend WithEvents Box1545 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Friend WithEvents Box1546 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Friend WithEvents txtDatename As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Box1553 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Friend WithEvents Box1555 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Private WithEvents LabelFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MealChecklistReport_Header))
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
    Me.Label1548 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
    Me.Box1536 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.Box1538 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.Box1539 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.Box1540 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.Label1550 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1551 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Text1552 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Box1684 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.Box1554 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
    Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
    Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
    Me.LabelHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.Label1547 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1435 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1436 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1437 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1438 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1439 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1462 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1463 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1464 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1466 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1468 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1469 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1470 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1471 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1473 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1475 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1476 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1477 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1478 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1479 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Box1535 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.Box1543 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.Box1545 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.Box1546 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.txtDatename = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Box1553 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.Box1555 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.LabelFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    CType(Me.Label1548, System.ComponentModel.ISupportInitialize).BeginInit()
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
    CType(Me.Label1550, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1551, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text1552, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1547, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1435, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1436, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1437, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1438, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1439, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1462, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1463, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1464, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1465, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1466, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1467, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1468, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1469, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1470, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1471, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1472, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1473, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1474, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1475, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1476, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1477, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1478, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1479, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1480, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1481, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtDatename, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'PageHeader
    '
    Me.PageHeader.BackColor = System.Drawing.Color.White
    Me.PageHeader.Height = 0!
    Me.PageHeader.Name = "PageHeader"
    '
    'Detail
    '
    Me.Detail.BackColor = System.Drawing.Color.White
    Me.Detail.CanGrow = False
    Me.Detail.ColumnSpacing = 0!
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1548, Me.Text1507, Me.Text1508, Me.Text1509, Me.Text1510, Me.Text1511, Me.Text1512, Me.Text1513, Me.Text1514, Me.Text1515, Me.Text1516, Me.Text1517, Me.Text1518, Me.Text1519, Me.Text1520, Me.Text1521, Me.Text1522, Me.Text1523, Me.Text1524, Me.Text1525, Me.Text1526, Me.Text1527, Me.Text1528, Me.Text1529, Me.Text1530, Me.Text1531, Me.Box1536, Me.Box1538, Me.Box1539, Me.Box1540, Me.Label1550, Me.Label1551, Me.Text1552, Me.Box1684, Me.Box1554})
    Me.Detail.Height = 0.1875!
    Me.Detail.KeepTogether = True
    Me.Detail.Name = "Detail"
    '
    'Label1548
    '
    Me.Label1548.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1548.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1548.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1548.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1548.Height = 0.1875!
    Me.Label1548.HyperLink = Nothing
    Me.Label1548.Left = 8.208333!
    Me.Label1548.Name = "Label1548"
    Me.Label1548.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1548.Tag = ""
    Me.Label1548.Text = "Office"
    Me.Label1548.Top = 0!
    Me.Label1548.Width = 0.7805555!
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
    Me.Text1507.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1507.Tag = ""
    Me.Text1507.Text = "Day1"
    Me.Text1507.Top = 0!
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
    Me.Text1508.Left = 2.958333!
    Me.Text1508.Name = "Text1508"
    Me.Text1508.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1508.Tag = ""
    Me.Text1508.Text = "Day2"
    Me.Text1508.Top = 0!
    Me.Text1508.Width = 0.1805556!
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
    Me.Text1509.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1509.Tag = ""
    Me.Text1509.Text = "Day3"
    Me.Text1509.Top = 0!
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
    Me.Text1510.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1510.Tag = ""
    Me.Text1510.Text = "Day4"
    Me.Text1510.Top = 0!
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
    Me.Text1511.Left = 3.510417!
    Me.Text1511.Name = "Text1511"
    Me.Text1511.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1511.Tag = ""
    Me.Text1511.Text = "Day5"
    Me.Text1511.Top = 0!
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
    Me.Text1512.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1512.Tag = ""
    Me.Text1512.Text = "Day6"
    Me.Text1512.Top = 0!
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
    Me.Text1513.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1513.Tag = ""
    Me.Text1513.Text = "Day7"
    Me.Text1513.Top = 0!
    Me.Text1513.Width = 0.1805556!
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
    Me.Text1514.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1514.Tag = ""
    Me.Text1514.Text = "Day8"
    Me.Text1514.Top = 0!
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
    Me.Text1515.Left = 4.40625!
    Me.Text1515.Name = "Text1515"
    Me.Text1515.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1515.Tag = ""
    Me.Text1515.Text = "Day9"
    Me.Text1515.Top = 0!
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
    Me.Text1516.Left = 4.583333!
    Me.Text1516.Name = "Text1516"
    Me.Text1516.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1516.Tag = ""
    Me.Text1516.Text = "Day10"
    Me.Text1516.Top = 0!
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
    Me.Text1517.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1517.Tag = ""
    Me.Text1517.Text = "Day11"
    Me.Text1517.Top = 0!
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
    Me.Text1518.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1518.Tag = ""
    Me.Text1518.Text = "Day12"
    Me.Text1518.Top = 0!
    Me.Text1518.Width = 0.1805556!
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
    Me.Text1519.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1519.Tag = ""
    Me.Text1519.Text = "Day13"
    Me.Text1519.Top = 0!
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
    Me.Text1520.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1520.Tag = ""
    Me.Text1520.Text = "Day14"
    Me.Text1520.Top = 0!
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
    Me.Text1521.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1521.Tag = ""
    Me.Text1521.Text = "Day15"
    Me.Text1521.Top = 0!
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
    Me.Text1522.Left = 6.03125!
    Me.Text1522.Name = "Text1522"
    Me.Text1522.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1522.Tag = ""
    Me.Text1522.Text = "Day16"
    Me.Text1522.Top = 0!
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
    Me.Text1523.Left = 6.21875!
    Me.Text1523.Name = "Text1523"
    Me.Text1523.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1523.Tag = ""
    Me.Text1523.Text = "Day17"
    Me.Text1523.Top = 0!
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
    Me.Text1524.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1524.Tag = ""
    Me.Text1524.Text = "Day18"
    Me.Text1524.Top = 0!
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
    Me.Text1525.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1525.Tag = ""
    Me.Text1525.Text = "Day19"
    Me.Text1525.Top = 0!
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
    Me.Text1526.Left = 6.760417!
    Me.Text1526.Name = "Text1526"
    Me.Text1526.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1526.Tag = ""
    Me.Text1526.Text = "Day20"
    Me.Text1526.Top = 0!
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
    Me.Text1527.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1527.Tag = ""
    Me.Text1527.Text = "Day21"
    Me.Text1527.Top = 0!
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
    Me.Text1528.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1528.Tag = ""
    Me.Text1528.Text = "Day22"
    Me.Text1528.Top = 0!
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
    Me.Text1529.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1529.Tag = ""
    Me.Text1529.Text = "Day23"
    Me.Text1529.Top = 0!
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
    Me.Text1530.Left = 7.65625!
    Me.Text1530.Name = "Text1530"
    Me.Text1530.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1530.Tag = ""
    Me.Text1530.Text = "Day24"
    Me.Text1530.Top = 0!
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
    Me.Text1531.Style = "background-color: White; color: Black; font-size: 8.5pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Text1531.Tag = ""
    Me.Text1531.Text = "Day25"
    Me.Text1531.Top = 0!
    Me.Text1531.Width = 0.1805556!
    '
    'Box1536
    '
    Me.Box1536.BackColor = System.Drawing.Color.Silver
    Me.Box1536.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1536.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1536.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1536.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1536.Height = 0.1875!
    Me.Box1536.Left = 3.6875!
    Me.Box1536.Name = "Box1536"
    Me.Box1536.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
    Me.Box1536.Tag = ""
    Me.Box1536.Top = 0!
    Me.Box1536.Width = 0.1805556!
    '
    'Box1538
    '
    Me.Box1538.BackColor = System.Drawing.Color.Silver
    Me.Box1538.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1538.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1538.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1538.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1538.Height = 0.1875!
    Me.Box1538.Left = 4.770833!
    Me.Box1538.Name = "Box1538"
    Me.Box1538.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
    Me.Box1538.Tag = ""
    Me.Box1538.Top = 0!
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
    Me.Box1539.Left = 5.854167!
    Me.Box1539.Name = "Box1539"
    Me.Box1539.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
    Me.Box1539.Tag = ""
    Me.Box1539.Top = 0!
    Me.Box1539.Width = 0.1805556!
    '
    'Box1540
    '
    Me.Box1540.BackColor = System.Drawing.Color.Silver
    Me.Box1540.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1540.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1540.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1540.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1540.Height = 0.1875!
    Me.Box1540.Left = 6.9375!
    Me.Box1540.Name = "Box1540"
    Me.Box1540.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
    Me.Box1540.Tag = ""
    Me.Box1540.Top = 0!
    Me.Box1540.Width = 0.1805556!
    '
    'Label1550
    '
    Me.Label1550.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1550.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1550.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1550.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1550.Height = 0.1875!
    Me.Label1550.HyperLink = Nothing
    Me.Label1550.Left = 0.1770833!
    Me.Label1550.Name = "Label1550"
    Me.Label1550.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label1550.Tag = ""
    Me.Label1550.Text = "Last"
    Me.Label1550.Top = 0!
    Me.Label1550.Width = 1.28125!
    '
    'Label1551
    '
    Me.Label1551.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1551.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1551.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1551.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1551.Height = 0.1875!
    Me.Label1551.HyperLink = Nothing
    Me.Label1551.Left = 1.458333!
    Me.Label1551.Name = "Label1551"
    Me.Label1551.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
    Me.Label1551.Tag = ""
    Me.Label1551.Text = "First"
    Me.Label1551.Top = 0!
    Me.Label1551.Width = 1.135417!
    '
    'Text1552
    '
    Me.Text1552.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Text1552.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Text1552.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Text1552.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Text1552.Height = 0.1875!
    Me.Text1552.Left = 0!
    Me.Text1552.Name = "Text1552"
    Me.Text1552.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-align: center"
    Me.Text1552.Tag = ""
    Me.Text1552.Text = Nothing
    Me.Text1552.Top = 0!
    Me.Text1552.Width = 0.1770833!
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
    Me.Box1684.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
    Me.Box1684.Tag = ""
    Me.Box1684.Top = 0!
    Me.Box1684.Width = 0.1805556!
    '
    'Box1554
    '
    Me.Box1554.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1554.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1554.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1554.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1554.Height = 0.1875!
    Me.Box1554.Left = 2.59375!
    Me.Box1554.Name = "Box1554"
    Me.Box1554.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
    Me.Box1554.Tag = ""
    Me.Box1554.Top = 0!
    Me.Box1554.Width = 0.1909722!
    '
    'PageFooter
    '
    Me.PageFooter.BackColor = System.Drawing.Color.White
    Me.PageFooter.Height = 0!
    Me.PageFooter.Name = "PageFooter"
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
    'LabelHeader
    '
    Me.LabelHeader.BackColor = System.Drawing.Color.White
    Me.LabelHeader.CanGrow = False
    Me.LabelHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1547, Me.Label1435, Me.Label1436, Me.Label1437, Me.Label1438, Me.Label1439, Me.Label1462, Me.Label1463, Me.Label1464, Me.Label1465, Me.Label1466, Me.Label1467, Me.Label1468, Me.Label1469, Me.Label1470, Me.Label1471, Me.Label1472, Me.Label1473, Me.Label1474, Me.Label1475, Me.Label1476, Me.Label1477, Me.Label1478, Me.Label1479, Me.Label1480, Me.Label1481, Me.Box1535, Me.Box1543, Me.Box1545, Me.Box1546, Me.txtDatename, Me.Box1553, Me.Box1555})
    Me.LabelHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
    Me.LabelHeader.Height = 0.188!
    Me.LabelHeader.Name = "LabelHeader"
    '
    'Label1547
    '
    Me.Label1547.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1547.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1547.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1547.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1547.Height = 0.1875!
    Me.Label1547.HyperLink = Nothing
    Me.Label1547.Left = 8.208333!
    Me.Label1547.Name = "Label1547"
    Me.Label1547.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1547.Tag = ""
    Me.Label1547.Text = "For"
    Me.Label1547.Top = 0!
    Me.Label1547.Width = 0.7805555!
    '
    'Label1435
    '
    Me.Label1435.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1435.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1435.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1435.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1435.Height = 0.1875!
    Me.Label1435.HyperLink = Nothing
    Me.Label1435.Left = 3.864583!
    Me.Label1435.Name = "Label1435"
    Me.Label1435.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1435.Tag = ""
    Me.Label1435.Text = "M"
    Me.Label1435.Top = 0!
    Me.Label1435.Width = 0.1805556!
    '
    'Label1436
    '
    Me.Label1436.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1436.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1436.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1436.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1436.Height = 0.1875!
    Me.Label1436.HyperLink = Nothing
    Me.Label1436.Left = 4.041667!
    Me.Label1436.Name = "Label1436"
    Me.Label1436.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1436.Tag = ""
    Me.Label1436.Text = "T"
    Me.Label1436.Top = 0!
    Me.Label1436.Width = 0.1805556!
    '
    'Label1437
    '
    Me.Label1437.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1437.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1437.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1437.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1437.Height = 0.1875!
    Me.Label1437.HyperLink = Nothing
    Me.Label1437.Left = 4.229167!
    Me.Label1437.Name = "Label1437"
    Me.Label1437.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1437.Tag = ""
    Me.Label1437.Text = "W"
    Me.Label1437.Top = 0!
    Me.Label1437.Width = 0.1805556!
    '
    'Label1438
    '
    Me.Label1438.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1438.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1438.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1438.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1438.Height = 0.1875!
    Me.Label1438.HyperLink = Nothing
    Me.Label1438.Left = 4.40625!
    Me.Label1438.Name = "Label1438"
    Me.Label1438.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1438.Tag = ""
    Me.Label1438.Text = "R"
    Me.Label1438.Top = 0!
    Me.Label1438.Width = 0.1805556!
    '
    'Label1439
    '
    Me.Label1439.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1439.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1439.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1439.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1439.Height = 0.1875!
    Me.Label1439.HyperLink = Nothing
    Me.Label1439.Left = 4.583333!
    Me.Label1439.Name = "Label1439"
    Me.Label1439.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1439.Tag = ""
    Me.Label1439.Text = "F"
    Me.Label1439.Top = 0!
    Me.Label1439.Width = 0.1805556!
    '
    'Label1462
    '
    Me.Label1462.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1462.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1462.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1462.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1462.Height = 0.1875!
    Me.Label1462.HyperLink = Nothing
    Me.Label1462.Left = 4.947917!
    Me.Label1462.Name = "Label1462"
    Me.Label1462.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1462.Tag = ""
    Me.Label1462.Text = "M"
    Me.Label1462.Top = 0!
    Me.Label1462.Width = 0.1805556!
    '
    'Label1463
    '
    Me.Label1463.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1463.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1463.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1463.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1463.Height = 0.1875!
    Me.Label1463.HyperLink = Nothing
    Me.Label1463.Left = 5.125!
    Me.Label1463.Name = "Label1463"
    Me.Label1463.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1463.Tag = ""
    Me.Label1463.Text = "T"
    Me.Label1463.Top = 0!
    Me.Label1463.Width = 0.1805556!
    '
    'Label1464
    '
    Me.Label1464.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1464.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1464.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1464.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1464.Height = 0.1875!
    Me.Label1464.HyperLink = Nothing
    Me.Label1464.Left = 5.3125!
    Me.Label1464.Name = "Label1464"
    Me.Label1464.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1464.Tag = ""
    Me.Label1464.Text = "W"
    Me.Label1464.Top = 0!
    Me.Label1464.Width = 0.1805556!
    '
    'Label1465
    '
    Me.Label1465.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1465.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1465.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1465.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1465.Height = 0.1875!
    Me.Label1465.HyperLink = Nothing
    Me.Label1465.Left = 5.489583!
    Me.Label1465.Name = "Label1465"
    Me.Label1465.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1465.Tag = ""
    Me.Label1465.Text = "R"
    Me.Label1465.Top = 0!
    Me.Label1465.Width = 0.1805556!
    '
    'Label1466
    '
    Me.Label1466.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1466.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1466.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1466.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1466.Height = 0.1875!
    Me.Label1466.HyperLink = Nothing
    Me.Label1466.Left = 5.677083!
    Me.Label1466.Name = "Label1466"
    Me.Label1466.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1466.Tag = ""
    Me.Label1466.Text = "F"
    Me.Label1466.Top = 0!
    Me.Label1466.Width = 0.1805556!
    '
    'Label1467
    '
    Me.Label1467.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1467.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1467.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1467.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1467.Height = 0.1875!
    Me.Label1467.HyperLink = Nothing
    Me.Label1467.Left = 6.03125!
    Me.Label1467.Name = "Label1467"
    Me.Label1467.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1467.Tag = ""
    Me.Label1467.Text = "M"
    Me.Label1467.Top = 0!
    Me.Label1467.Width = 0.1805556!
    '
    'Label1468
    '
    Me.Label1468.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1468.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1468.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1468.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1468.Height = 0.1875!
    Me.Label1468.HyperLink = Nothing
    Me.Label1468.Left = 6.21875!
    Me.Label1468.Name = "Label1468"
    Me.Label1468.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1468.Tag = ""
    Me.Label1468.Text = "T"
    Me.Label1468.Top = 0!
    Me.Label1468.Width = 0.1805556!
    '
    'Label1469
    '
    Me.Label1469.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1469.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1469.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1469.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1469.Height = 0.1875!
    Me.Label1469.HyperLink = Nothing
    Me.Label1469.Left = 6.395833!
    Me.Label1469.Name = "Label1469"
    Me.Label1469.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1469.Tag = ""
    Me.Label1469.Text = "W"
    Me.Label1469.Top = 0!
    Me.Label1469.Width = 0.1805556!
    '
    'Label1470
    '
    Me.Label1470.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1470.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1470.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1470.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1470.Height = 0.1875!
    Me.Label1470.HyperLink = Nothing
    Me.Label1470.Left = 6.572917!
    Me.Label1470.Name = "Label1470"
    Me.Label1470.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1470.Tag = ""
    Me.Label1470.Text = "R"
    Me.Label1470.Top = 0!
    Me.Label1470.Width = 0.1805556!
    '
    'Label1471
    '
    Me.Label1471.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1471.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1471.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1471.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1471.Height = 0.1875!
    Me.Label1471.HyperLink = Nothing
    Me.Label1471.Left = 6.760417!
    Me.Label1471.Name = "Label1471"
    Me.Label1471.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1471.Tag = ""
    Me.Label1471.Text = "F"
    Me.Label1471.Top = 0!
    Me.Label1471.Width = 0.1805556!
    '
    'Label1472
    '
    Me.Label1472.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1472.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1472.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1472.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1472.Height = 0.1875!
    Me.Label1472.HyperLink = Nothing
    Me.Label1472.Left = 7.114583!
    Me.Label1472.Name = "Label1472"
    Me.Label1472.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1472.Tag = ""
    Me.Label1472.Text = "M"
    Me.Label1472.Top = 0!
    Me.Label1472.Width = 0.1805556!
    '
    'Label1473
    '
    Me.Label1473.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1473.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1473.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1473.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1473.Height = 0.1875!
    Me.Label1473.HyperLink = Nothing
    Me.Label1473.Left = 7.302083!
    Me.Label1473.Name = "Label1473"
    Me.Label1473.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1473.Tag = ""
    Me.Label1473.Text = "T"
    Me.Label1473.Top = 0!
    Me.Label1473.Width = 0.1805556!
    '
    'Label1474
    '
    Me.Label1474.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1474.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1474.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1474.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1474.Height = 0.1875!
    Me.Label1474.HyperLink = Nothing
    Me.Label1474.Left = 7.479167!
    Me.Label1474.Name = "Label1474"
    Me.Label1474.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1474.Tag = ""
    Me.Label1474.Text = "W"
    Me.Label1474.Top = 0!
    Me.Label1474.Width = 0.1805556!
    '
    'Label1475
    '
    Me.Label1475.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1475.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1475.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1475.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1475.Height = 0.1875!
    Me.Label1475.HyperLink = Nothing
    Me.Label1475.Left = 7.65625!
    Me.Label1475.Name = "Label1475"
    Me.Label1475.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1475.Tag = ""
    Me.Label1475.Text = "R"
    Me.Label1475.Top = 0!
    Me.Label1475.Width = 0.1805556!
    '
    'Label1476
    '
    Me.Label1476.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1476.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1476.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1476.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1476.Height = 0.1875!
    Me.Label1476.HyperLink = Nothing
    Me.Label1476.Left = 7.84375!
    Me.Label1476.Name = "Label1476"
    Me.Label1476.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1476.Tag = ""
    Me.Label1476.Text = "F"
    Me.Label1476.Top = 0!
    Me.Label1476.Width = 0.1805556!
    '
    'Label1477
    '
    Me.Label1477.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1477.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1477.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1477.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1477.Height = 0.1875!
    Me.Label1477.HyperLink = Nothing
    Me.Label1477.Left = 2.770833!
    Me.Label1477.Name = "Label1477"
    Me.Label1477.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1477.Tag = ""
    Me.Label1477.Text = "M"
    Me.Label1477.Top = 0!
    Me.Label1477.Width = 0.1805556!
    '
    'Label1478
    '
    Me.Label1478.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1478.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1478.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1478.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1478.Height = 0.1875!
    Me.Label1478.HyperLink = Nothing
    Me.Label1478.Left = 2.958333!
    Me.Label1478.Name = "Label1478"
    Me.Label1478.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1478.Tag = ""
    Me.Label1478.Text = "T"
    Me.Label1478.Top = 0!
    Me.Label1478.Width = 0.1805556!
    '
    'Label1479
    '
    Me.Label1479.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1479.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1479.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1479.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1479.Height = 0.1875!
    Me.Label1479.HyperLink = Nothing
    Me.Label1479.Left = 3.145833!
    Me.Label1479.Name = "Label1479"
    Me.Label1479.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1479.Tag = ""
    Me.Label1479.Text = "W"
    Me.Label1479.Top = 0!
    Me.Label1479.Width = 0.1805556!
    '
    'Label1480
    '
    Me.Label1480.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1480.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1480.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1480.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1480.Height = 0.1875!
    Me.Label1480.HyperLink = Nothing
    Me.Label1480.Left = 3.322917!
    Me.Label1480.Name = "Label1480"
    Me.Label1480.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1480.Tag = ""
    Me.Label1480.Text = "R"
    Me.Label1480.Top = 0!
    Me.Label1480.Width = 0.1805556!
    '
    'Label1481
    '
    Me.Label1481.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1481.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1481.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1481.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label1481.Height = 0.1875!
    Me.Label1481.HyperLink = Nothing
    Me.Label1481.Left = 3.510417!
    Me.Label1481.Name = "Label1481"
    Me.Label1481.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-set: 1"
    Me.Label1481.Tag = ""
    Me.Label1481.Text = "F"
    Me.Label1481.Top = 0!
    Me.Label1481.Width = 0.1805556!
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
    Me.Box1535.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
    Me.Box1535.Tag = ""
    Me.Box1535.Top = 0!
    Me.Box1535.Width = 0.1805556!
    '
    'Box1543
    '
    Me.Box1543.BackColor = System.Drawing.Color.Silver
    Me.Box1543.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1543.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1543.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1543.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1543.Height = 0.1875!
    Me.Box1543.Left = 4.770833!
    Me.Box1543.Name = "Box1543"
    Me.Box1543.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
    Me.Box1543.Tag = ""
    Me.Box1543.Top = 0!
    Me.Box1543.Width = 0.1805556!
    '
    'Box1545
    '
    Me.Box1545.BackColor = System.Drawing.Color.Silver
    Me.Box1545.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1545.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1545.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1545.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1545.Height = 0.1875!
    Me.Box1545.Left = 5.854167!
    Me.Box1545.Name = "Box1545"
    Me.Box1545.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
    Me.Box1545.Tag = ""
    Me.Box1545.Top = 0!
    Me.Box1545.Width = 0.1805556!
    '
    'Box1546
    '
    Me.Box1546.BackColor = System.Drawing.Color.Silver
    Me.Box1546.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1546.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1546.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1546.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1546.Height = 0.1875!
    Me.Box1546.Left = 6.9375!
    Me.Box1546.Name = "Box1546"
    Me.Box1546.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
    Me.Box1546.Tag = ""
    Me.Box1546.Top = 0!
    Me.Box1546.Width = 0.1805556!
    '
    'txtDatename
    '
    Me.txtDatename.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtDatename.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtDatename.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtDatename.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.txtDatename.DataField = "MonthYear"
    Me.txtDatename.Height = 0.1875!
    Me.txtDatename.Left = 0!
    Me.txtDatename.Name = "txtDatename"
    Me.txtDatename.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.txtDatename.Tag = ""
    Me.txtDatename.Text = "MonthYear"
    Me.txtDatename.Top = 0!
    Me.txtDatename.Width = 2.59375!
    '
    'Box1553
    '
    Me.Box1553.BackColor = System.Drawing.Color.Silver
    Me.Box1553.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1553.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1553.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1553.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1553.Height = 0.1875!
    Me.Box1553.Left = 8.020833!
    Me.Box1553.Name = "Box1553"
    Me.Box1553.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
    Me.Box1553.Tag = ""
    Me.Box1553.Top = 0!
    Me.Box1553.Width = 0.1805556!
    '
    'Box1555
    '
    Me.Box1555.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1555.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1555.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1555.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box1555.Height = 0.1875!
    Me.Box1555.Left = 2.59375!
    Me.Box1555.Name = "Box1555"
    Me.Box1555.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
    Me.Box1555.Tag = ""
    Me.Box1555.Top = 0!
    Me.Box1555.Width = 0.1909722!
    '
    'LabelFooter
    '
    Me.LabelFooter.Height = 0!
    Me.LabelFooter.Name = "LabelFooter"
    '
    'MealChecklistReport_Header
    '
    Me.MasterReport = False
    OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
    OleDBDataSource1.SQL = "Select * from [qrptMealChecklist_Header]"
    Me.DataSource = OleDBDataSource1
    Me.PageSettings.PaperHeight = 11.0!
    Me.PageSettings.PaperWidth = 8.5!
    Me.PrintWidth = 9.0!
    Me.Script = resources.GetString("$this.Script")
    Me.Sections.Add(Me.ReportHeader)
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.LabelHeader)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.LabelFooter)
    Me.Sections.Add(Me.PageFooter)
    Me.Sections.Add(Me.ReportFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
    CType(Me.Label1548, System.ComponentModel.ISupportInitialize).EndInit()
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
    CType(Me.Label1550, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1551, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text1552, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1547, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1435, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1436, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1437, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1438, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1439, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1462, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1463, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1464, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1465, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1466, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1467, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1468, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1469, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1470, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1471, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1472, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1473, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1474, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1475, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1476, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1477, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1478, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1479, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1480, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1481, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtDatename, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
  End Sub
End Class
