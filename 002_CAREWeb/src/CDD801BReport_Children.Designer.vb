Imports GrapeCity.ActiveReports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CDD801BReport_Children
    Inherits GrapeCity.ActiveReports.SectionReport

''' <summary>
''' Clean up any resources being used.
''' </summary>
''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
Protected Overrides Sub Dispose(ByVal disposing As Boolean)
	MyBase.Dispose(disposing)
End Sub

#Region "ActiveReport Designer generated code(Deprecated)"
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CDD801BReport_Children))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box272 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box273 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box274 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box275 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box276 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box277 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box278 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box279 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box280 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box281 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLastName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFirstNameMI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHispanic = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtIndian = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAsian = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBlack = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHawaiian = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCaucasian = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGender = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBirthYearMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtHasIEP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.txtChildNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFirstNameMI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHispanic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIndian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAsian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHawaiian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaucasian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGender, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthYearMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasIEP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box272, Me.Box273, Me.Box274, Me.Box275, Me.Box276, Me.Box277, Me.Box278, Me.Box279, Me.Box280, Me.Box281, Me.txtChildNumber, Me.txtLastName, Me.txtFirstNameMI, Me.txtHispanic, Me.txtIndian, Me.txtAsian, Me.txtBlack, Me.txtHawaiian, Me.txtCaucasian, Me.txtGender, Me.txtBirthYearMonth, Me.Shape1, Me.txtHasIEP})
        Me.Detail1.Height = 0.2395834!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Box272
        '
        Me.Box272.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box272.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box272.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box272.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box272.Height = 0.25!
        Me.Box272.Left = 0!
        Me.Box272.Name = "Box272"
        Me.Box272.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box272.Tag = ""
        Me.Box272.Top = 0!
        Me.Box272.Width = 1.75!
        '
        'Box273
        '
        Me.Box273.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box273.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box273.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box273.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box273.Height = 0.25!
        Me.Box273.Left = 1.75!
        Me.Box273.Name = "Box273"
        Me.Box273.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box273.Tag = ""
        Me.Box273.Top = 0!
        Me.Box273.Width = 1.791667!
        '
        'Box274
        '
        Me.Box274.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box274.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box274.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box274.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box274.Height = 0.25!
        Me.Box274.Left = 3.541667!
        Me.Box274.Name = "Box274"
        Me.Box274.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box274.Tag = ""
        Me.Box274.Top = 0!
        Me.Box274.Width = 0.75!
        '
        'Box275
        '
        Me.Box275.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box275.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box275.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box275.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box275.Height = 0.25!
        Me.Box275.Left = 4.291667!
        Me.Box275.Name = "Box275"
        Me.Box275.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box275.Tag = ""
        Me.Box275.Top = 0!
        Me.Box275.Width = 0.75!
        '
        'Box276
        '
        Me.Box276.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box276.Height = 0.25!
        Me.Box276.Left = 5.041667!
        Me.Box276.Name = "Box276"
        Me.Box276.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box276.Tag = ""
        Me.Box276.Top = 0!
        Me.Box276.Width = 0.75!
        '
        'Box277
        '
        Me.Box277.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box277.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box277.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box277.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box277.Height = 0.25!
        Me.Box277.Left = 5.791667!
        Me.Box277.Name = "Box277"
        Me.Box277.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box277.Tag = ""
        Me.Box277.Top = 0!
        Me.Box277.Width = 0.75!
        '
        'Box278
        '
        Me.Box278.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box278.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box278.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box278.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box278.Height = 0.25!
        Me.Box278.Left = 6.541667!
        Me.Box278.Name = "Box278"
        Me.Box278.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box278.Tag = ""
        Me.Box278.Top = 0!
        Me.Box278.Width = 0.75!
        '
        'Box279
        '
        Me.Box279.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box279.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box279.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box279.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box279.Height = 0.25!
        Me.Box279.Left = 7.291667!
        Me.Box279.Name = "Box279"
        Me.Box279.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box279.Tag = ""
        Me.Box279.Top = 0!
        Me.Box279.Width = 0.75!
        '
        'Box280
        '
        Me.Box280.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Height = 0.25!
        Me.Box280.Left = 8.041667!
        Me.Box280.Name = "Box280"
        Me.Box280.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box280.Tag = ""
        Me.Box280.Top = 0!
        Me.Box280.Width = 0.9583333!
        '
        'Box281
        '
        Me.Box281.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box281.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box281.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box281.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box281.Height = 0.25!
        Me.Box281.Left = 9!
        Me.Box281.Name = "Box281"
        Me.Box281.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box281.Tag = ""
        Me.Box281.Top = 0!
        Me.Box281.Width = 0.88!
        '
        'txtChildNumber
        '
        Me.txtChildNumber.DataField = "LastName"
        Me.txtChildNumber.Height = 0.1666667!
        Me.txtChildNumber.Left = 0.04166667!
        Me.txtChildNumber.Name = "txtChildNumber"
        Me.txtChildNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildNumber.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtChildNumber.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtChildNumber.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtChildNumber.Tag = ""
        Me.txtChildNumber.Text = "=1"
        Me.txtChildNumber.Top = 0.04166667!
        Me.txtChildNumber.Width = 0.1666667!
        '
        'txtLastName
        '
        Me.txtLastName.DataField = "LastName"
        Me.txtLastName.Height = 0.1666667!
        Me.txtLastName.Left = 0.25!
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtLastName.Tag = ""
        Me.txtLastName.Text = "LastName"
        Me.txtLastName.Top = 0.04166667!
        Me.txtLastName.Width = 1.458333!
        '
        'txtFirstNameMI
        '
        Me.txtFirstNameMI.DataField = "FirstName"
        Me.txtFirstNameMI.Height = 0.1666667!
        Me.txtFirstNameMI.Left = 1.791667!
        Me.txtFirstNameMI.Name = "txtFirstNameMI"
        Me.txtFirstNameMI.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtFirstNameMI.Tag = ""
        Me.txtFirstNameMI.Text = "FirstName"
        Me.txtFirstNameMI.Top = 0.04166667!
        Me.txtFirstNameMI.Width = 1.708333!
        '
        'txtHispanic
        '
        Me.txtHispanic.DataField = "Ethnicity"
        Me.txtHispanic.Height = 0.1666667!
        Me.txtHispanic.Left = 3.583333!
        Me.txtHispanic.Name = "txtHispanic"
        Me.txtHispanic.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; white-space: nowrap"
        Me.txtHispanic.Tag = ""
        Me.txtHispanic.Text = "Ethnicity"
        Me.txtHispanic.Top = 0.04166667!
        Me.txtHispanic.Width = 0.6666667!
        '
        'txtIndian
        '
        Me.txtIndian.DataField = "Indian"
        Me.txtIndian.Height = 0.1666667!
        Me.txtIndian.Left = 4.333333!
        Me.txtIndian.Name = "txtIndian"
        Me.txtIndian.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtIndian.Tag = ""
        Me.txtIndian.Text = "Indian"
        Me.txtIndian.Top = 0.04166667!
        Me.txtIndian.Width = 0.6666667!
        '
        'txtAsian
        '
        Me.txtAsian.DataField = "Asian"
        Me.txtAsian.Height = 0.1666667!
        Me.txtAsian.Left = 5.083333!
        Me.txtAsian.Name = "txtAsian"
        Me.txtAsian.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtAsian.Tag = ""
        Me.txtAsian.Text = "Asian"
        Me.txtAsian.Top = 0.04166667!
        Me.txtAsian.Width = 0.6666667!
        '
        'txtBlack
        '
        Me.txtBlack.DataField = "Black"
        Me.txtBlack.Height = 0.1666667!
        Me.txtBlack.Left = 5.833333!
        Me.txtBlack.Name = "txtBlack"
        Me.txtBlack.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtBlack.Tag = ""
        Me.txtBlack.Text = "Black"
        Me.txtBlack.Top = 0.04166667!
        Me.txtBlack.Width = 0.6666667!
        '
        'txtHawaiian
        '
        Me.txtHawaiian.DataField = "Hawaiian"
        Me.txtHawaiian.Height = 0.1666667!
        Me.txtHawaiian.Left = 6.583333!
        Me.txtHawaiian.Name = "txtHawaiian"
        Me.txtHawaiian.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtHawaiian.Tag = ""
        Me.txtHawaiian.Text = "Hawaiian"
        Me.txtHawaiian.Top = 0.04166667!
        Me.txtHawaiian.Width = 0.6666667!
        '
        'txtCaucasian
        '
        Me.txtCaucasian.DataField = "Caucasian"
        Me.txtCaucasian.Height = 0.1666667!
        Me.txtCaucasian.Left = 7.333333!
        Me.txtCaucasian.Name = "txtCaucasian"
        Me.txtCaucasian.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtCaucasian.Tag = ""
        Me.txtCaucasian.Text = "Caucasian"
        Me.txtCaucasian.Top = 0.04166667!
        Me.txtCaucasian.Width = 0.6666667!
        '
        'txtGender
        '
        Me.txtGender.DataField = "Gender"
        Me.txtGender.Height = 0.1666667!
        Me.txtGender.Left = 8.083333!
        Me.txtGender.Name = "txtGender"
        Me.txtGender.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtGender.Tag = ""
        Me.txtGender.Text = "Gender"
        Me.txtGender.Top = 0.04166667!
        Me.txtGender.Width = 0.875!
        '
        'txtBirthYearMonth
        '
        Me.txtBirthYearMonth.DataField = "BirthDate"
        Me.txtBirthYearMonth.Height = 0.167!
        Me.txtBirthYearMonth.Left = 9.052!
        Me.txtBirthYearMonth.Name = "txtBirthYearMonth"
        Me.txtBirthYearMonth.OutputFormat = resources.GetString("txtBirthYearMonth.OutputFormat")
        Me.txtBirthYearMonth.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.txtBirthYearMonth.Tag = ""
        Me.txtBirthYearMonth.Text = "BirthDate"
        Me.txtBirthYearMonth.Top = 0.04166667!
        Me.txtBirthYearMonth.Width = 0.776!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.25!
        Me.Shape1.Left = 9.88!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0!
        Me.Shape1.Width = 0.5780001!
        '
        'txtHasIEP
        '
        Me.txtHasIEP.DataField = "HasIEP"
        Me.txtHasIEP.Height = 0.166!
        Me.txtHasIEP.Left = 9.932!
        Me.txtHasIEP.Name = "txtHasIEP"
        Me.txtHasIEP.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; white-space: nowrap"
        Me.txtHasIEP.Text = "HasIEP"
        Me.txtHasIEP.Top = 0.042!
        Me.txtHasIEP.Width = 0.4370003!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'CDD801BReport_Children
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCDD801B_Child]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.4583!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weigh" &
            "t: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style" &
            ": italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirstNameMI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHispanic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIndian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAsian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHawaiian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaucasian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGender, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthYearMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasIEP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
    Friend WithEvents Box272 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box273 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box274 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box275 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box276 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box277 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box278 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box279 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box280 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box281 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtChildNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtLastName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFirstNameMI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHispanic As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtIndian As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAsian As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBlack As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHawaiian As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCaucasian As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtGender As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBirthYearMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtHasIEP As GrapeCity.ActiveReports.SectionReportModel.TextBox
#End Region
End Class
