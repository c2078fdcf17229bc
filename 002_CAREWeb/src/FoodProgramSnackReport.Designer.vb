<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FoodProgramSnackReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FoodProgramSnackReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtSemester = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Box1 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box2 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box3 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box4 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box5 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box6 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box7 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box8 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box9 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box10 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box11 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box12 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.BusinessWeekStartHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.BusinessWeekStartFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSemester, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label86, Me.txtSemester})
        Me.PageHeader.Height = 0.4583333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label86
        '
        Me.Label86.Height = 0.2291667!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.004861111!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label86.Tag = ""
        Me.Label86.Text = "Food Program Snack Report"
        Me.Label86.Top = 0.0!
        Me.Label86.Width = 9.916667!
        '
        'txtSemester
        '
        Me.txtSemester.DataField = "=[Semester] + "" "" + [SemesterYear]"
        Me.txtSemester.Height = 0.1875!
        Me.txtSemester.Left = 0.04166667!
        Me.txtSemester.Name = "txtSemester"
        Me.txtSemester.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtSemester.Tag = ""
        Me.txtSemester.Text = "=([Semester]) & ' ' & ([SemesterYear])"
        Me.txtSemester.Top = 0.2083333!
        Me.txtSemester.Width = 9.875!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.Box1, Me.txtFamilyName, Me.Box2, Me.Box3, Me.Box4, Me.Box5, Me.Box6, Me.Box7, Me.Box8, Me.Box9, Me.Box10, Me.Box11, Me.Box12})
        Me.Detail.Height = 0.2916667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "ParentName"
        Me.txtFamilyName.Height = 0.292!
        Me.txtFamilyName.Left = 1.875!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "ParentName"
        Me.txtFamilyName.Top = 0.0!
        Me.txtFamilyName.Width = 1.833!
        '
        'Box1
        '
        Me.Box1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1.Height = 0.2916667!
        Me.Box1.Left = 0.04166667!
        Me.Box1.LineWeight = 0.0!
        Me.Box1.Name = "Box1"
        Me.Box1.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box1.Tag = ""
        Me.Box1.Top = 0.0!
        Me.Box1.Width = 1.833333!
        '
        'Box2
        '
        Me.Box2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box2.Height = 0.2916667!
        Me.Box2.Left = 1.875!
        Me.Box2.LineWeight = 0.0!
        Me.Box2.Name = "Box2"
        Me.Box2.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box2.Tag = ""
        Me.Box2.Top = 0.0!
        Me.Box2.Width = 1.833333!
        '
        'Box3
        '
        Me.Box3.BackColor = System.Drawing.Color.White
        Me.Box3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box3.Height = 0.2916667!
        Me.Box3.Left = 3.708333!
        Me.Box3.LineWeight = 0.0!
        Me.Box3.Name = "Box3"
        Me.Box3.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box3.Tag = ""
        Me.Box3.Top = 0.0!
        Me.Box3.Width = 0.625!
        '
        'Box4
        '
        Me.Box4.BackColor = System.Drawing.Color.White
        Me.Box4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box4.Height = 0.2916667!
        Me.Box4.Left = 4.333333!
        Me.Box4.LineWeight = 0.0!
        Me.Box4.Name = "Box4"
        Me.Box4.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box4.Tag = ""
        Me.Box4.Top = 0.0!
        Me.Box4.Width = 0.625!
        '
        'Box5
        '
        Me.Box5.BackColor = System.Drawing.Color.White
        Me.Box5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box5.Height = 0.2916667!
        Me.Box5.Left = 4.958333!
        Me.Box5.LineWeight = 0.0!
        Me.Box5.Name = "Box5"
        Me.Box5.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box5.Tag = ""
        Me.Box5.Top = 0.0!
        Me.Box5.Width = 0.625!
        '
        'Box6
        '
        Me.Box6.BackColor = System.Drawing.Color.White
        Me.Box6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box6.Height = 0.2916667!
        Me.Box6.Left = 5.583333!
        Me.Box6.LineWeight = 0.0!
        Me.Box6.Name = "Box6"
        Me.Box6.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box6.Tag = ""
        Me.Box6.Top = 0.0!
        Me.Box6.Width = 0.625!
        '
        'Box7
        '
        Me.Box7.BackColor = System.Drawing.Color.White
        Me.Box7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box7.Height = 0.2916667!
        Me.Box7.Left = 6.208333!
        Me.Box7.LineWeight = 0.0!
        Me.Box7.Name = "Box7"
        Me.Box7.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box7.Tag = ""
        Me.Box7.Top = 0.0!
        Me.Box7.Width = 0.625!
        '
        'Box8
        '
        Me.Box8.BackColor = System.Drawing.Color.White
        Me.Box8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box8.Height = 0.2916667!
        Me.Box8.Left = 6.833333!
        Me.Box8.LineWeight = 0.0!
        Me.Box8.Name = "Box8"
        Me.Box8.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box8.Tag = ""
        Me.Box8.Top = 0.0!
        Me.Box8.Width = 0.625!
        '
        'Box9
        '
        Me.Box9.BackColor = System.Drawing.Color.White
        Me.Box9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box9.Height = 0.2916667!
        Me.Box9.Left = 7.458333!
        Me.Box9.LineWeight = 0.0!
        Me.Box9.Name = "Box9"
        Me.Box9.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box9.Tag = ""
        Me.Box9.Top = 0.0!
        Me.Box9.Width = 0.625!
        '
        'Box10
        '
        Me.Box10.BackColor = System.Drawing.Color.White
        Me.Box10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box10.Height = 0.2916667!
        Me.Box10.Left = 8.083333!
        Me.Box10.LineWeight = 0.0!
        Me.Box10.Name = "Box10"
        Me.Box10.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box10.Tag = ""
        Me.Box10.Top = 0.0!
        Me.Box10.Width = 0.625!
        '
        'Box11
        '
        Me.Box11.BackColor = System.Drawing.Color.White
        Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Height = 0.2916667!
        Me.Box11.Left = 8.708333!
        Me.Box11.LineWeight = 0.0!
        Me.Box11.Name = "Box11"
        Me.Box11.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0.0!
        Me.Box11.Width = 0.625!
        '
        'Box12
        '
        Me.Box12.BackColor = System.Drawing.Color.White
        Me.Box12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box12.Height = 0.2916667!
        Me.Box12.Left = 9.333333!
        Me.Box12.LineWeight = 0.0!
        Me.Box12.Name = "Box12"
        Me.Box12.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box12.Tag = ""
        Me.Box12.Top = 0.0!
        Me.Box12.Width = 0.625!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.292!
        Me.txtChildName.Left = 0.042!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
            "-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.833!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32})
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 9.958333!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 9.958333!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 0.0!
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
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.BackColor = System.Drawing.Color.White
        Me.ProviderNameHeader.CanGrow = False
        Me.ProviderNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProvider})
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.ProviderNameHeader.Height = 0.3333333!
        Me.ProviderNameHeader.KeepTogether = True
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        Me.ProviderNameHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "ProviderName"
        Me.txtProvider.Height = 0.25!
        Me.txtProvider.Left = 0.04166667!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" & _
            "align: left"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 0.04166667!
        Me.txtProvider.Width = 9.916667!
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.BackColor = System.Drawing.Color.White
        Me.ProviderNameFooter.CanGrow = False
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.KeepTogether = True
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        Me.ProviderNameFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ClassNameHeader
        '
        Me.ClassNameHeader.CanGrow = False
        Me.ClassNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Line1, Me.Label19})
        Me.ClassNameHeader.Height = 0.67!
        Me.ClassNameHeader.KeepTogether = True
        Me.ClassNameHeader.Name = "ClassNameHeader"
        Me.ClassNameHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "ClassName"
        Me.TextBox1.Height = 0.2083!
        Me.TextBox1.Left = 0.0417!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-a" & _
            "lign: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ClassName"
        Me.TextBox1.Top = 0.0417!
        Me.TextBox1.Width = 4.1667!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "BusinessWeekStart"
        Me.TextBox2.Height = 0.1875!
        Me.TextBox2.Left = 7.3333!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-a" & _
            "lign: center"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "BusinessWeekStart"
        Me.TextBox2.Top = 0.0417!
        Me.TextBox2.Width = 0.8333!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "BusinessWeekStop"
        Me.TextBox3.Height = 0.1875!
        Me.TextBox3.Left = 8.25!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-a" & _
            "lign: center"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "BusinessWeekStop"
        Me.TextBox3.Top = 0.0417!
        Me.TextBox3.Width = 0.8333!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.19!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.04140055!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Child Name"
        Me.Label1.Top = 0.5!
        Me.Label1.Width = 1.8333!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.19!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.874701!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Family Name"
        Me.Label2.Top = 0.5!
        Me.Label2.Width = 1.8333!
        '
        'Label3
        '
        Me.Label3.Height = 0.1875!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.5!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label3.Tag = ""
        Me.Label3.Text = "WEEK OF"
        Me.Label3.Top = 0.0417!
        Me.Label3.Width = 0.7917!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.1667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.7083!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "MONDAY"
        Me.Label4.Top = 0.3333!
        Me.Label4.Width = 1.25!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.1900001!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.708001!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label5.Tag = ""
        Me.Label5.Text = "AM"
        Me.Label5.Top = 0.5!
        Me.Label5.Width = 0.625!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.1667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 8.7083!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "FRIDAY"
        Me.Label6.Top = 0.3333!
        Me.Label6.Width = 1.25!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.1667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.2083!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "WEDNESDAY"
        Me.Label7.Top = 0.3333!
        Me.Label7.Width = 1.25!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.1667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.9583!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label8.Tag = ""
        Me.Label8.Text = "TUESDAY"
        Me.Label8.Top = 0.333!
        Me.Label8.Width = 1.25!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.1667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 7.4583!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label9.Tag = ""
        Me.Label9.Text = "THURSDAY"
        Me.Label9.Top = 0.333!
        Me.Label9.Width = 1.25!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.19!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 8.708!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "AM"
        Me.Label10.Top = 0.5!
        Me.Label10.Width = 0.625!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.19!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 7.468501!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label11.Tag = ""
        Me.Label11.Text = "AM"
        Me.Label11.Top = 0.5!
        Me.Label11.Width = 0.625!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.19!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 6.208001!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label12.Tag = ""
        Me.Label12.Text = "AM"
        Me.Label12.Top = 0.5!
        Me.Label12.Width = 0.625!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.19!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.958001!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label13.Tag = ""
        Me.Label13.Text = "AM"
        Me.Label13.Top = 0.5!
        Me.Label13.Width = 0.625!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.19!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.333001!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label14.Tag = ""
        Me.Label14.Text = "PM"
        Me.Label14.Top = 0.5!
        Me.Label14.Width = 0.625!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.19!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 5.583001!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "PM"
        Me.Label15.Top = 0.5!
        Me.Label15.Width = 0.625!
        '
        'Label16
        '
        Me.Label16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.19!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 6.833001!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label16.Tag = ""
        Me.Label16.Text = "PM"
        Me.Label16.Top = 0.5!
        Me.Label16.Width = 0.625!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.19!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 8.083!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label17.Tag = ""
        Me.Label17.Text = "PM"
        Me.Label17.Top = 0.5!
        Me.Label17.Width = 0.625!
        '
        'Label18
        '
        Me.Label18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.19!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 9.333!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label18.Tag = ""
        Me.Label18.Text = "PM"
        Me.Label18.Top = 0.5!
        Me.Label18.Width = 0.625!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 7.333333!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.25!
        Me.Line1.Width = 2.624667!
        Me.Line1.X1 = 9.958!
        Me.Line1.X2 = 7.333333!
        Me.Line1.Y1 = 0.25!
        Me.Line1.Y2 = 0.25!
        '
        'Label19
        '
        Me.Label19.Height = 0.1563!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 8.1667!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 8pt; text-align: center"
        Me.Label19.Text = "-"
        Me.Label19.Top = 0.0417!
        Me.Label19.Width = 0.0938!
        '
        'ClassNameFooter
        '
        Me.ClassNameFooter.CanGrow = False
        Me.ClassNameFooter.Height = 0.0!
        Me.ClassNameFooter.KeepTogether = True
        Me.ClassNameFooter.Name = "ClassNameFooter"
        Me.ClassNameFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.ClassNameFooter.Visible = False
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 0.0!
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.Height = 0.0!
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        '
        'BusinessWeekStartHeader
        '
        Me.BusinessWeekStartHeader.DataField = "BusinessWeekStart"
        Me.BusinessWeekStartHeader.Height = 0.0!
        Me.BusinessWeekStartHeader.Name = "BusinessWeekStartHeader"
        '
        'BusinessWeekStartFooter
        '
        Me.BusinessWeekStartFooter.Height = 0.0!
        Me.BusinessWeekStartFooter.Name = "BusinessWeekStartFooter"
        Me.BusinessWeekStartFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'FoodProgramSnackReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\MGarvedex\Documents\CAREReport" & _
            "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptInitialSheet]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.BusinessWeekStartHeader)
        Me.Sections.Add(Me.ClassNameHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ClassNameFooter)
        Me.Sections.Add(Me.BusinessWeekStartFooter)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" & _
                    "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSemester, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Box1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box5 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box6 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box7 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box8 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box9 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box10 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box11 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box12 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSemester As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents BusinessWeekStartHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents BusinessWeekStartFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents Box2 As GrapeCity.ActiveReports.SectionReportModel.Shape
End Class
