<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class InitialSheetReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InitialSheetReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSemester = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box193 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box194 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box216 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box217 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box218 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box219 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box220 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box221 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box222 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box223 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box224 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box225 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.BusinessWeekStartHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.BusinessWeekStartFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSemester, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label86, Me.txtSemester})
        Me.PageHeader.Height = 0.4795!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label86
        '
        Me.Label86.Height = 0.2083333!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.04166667!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label86.Tag = ""
        Me.Label86.Text = "INITIAL SHEET"
        Me.Label86.Top = 0.0!
        Me.Label86.Width = 9.916667!
        '
        'txtSemester
        '
        Me.txtSemester.DataField = "=[Semester] + "" "" + [SemesterYear]"
        Me.txtSemester.Height = 0.1875!
        Me.txtSemester.Left = 0.042!
        Me.txtSemester.Name = "txtSemester"
        Me.txtSemester.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtSemester.Tag = ""
        Me.txtSemester.Text = "=([Semester]) & ' ' & ([SemesterYear])"
        Me.txtSemester.Top = 0.208!
        Me.txtSemester.Width = 9.916!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box193, Me.Box194, Me.Box216, Me.Box217, Me.Box218, Me.Box219, Me.Box220, Me.Box221, Me.Box222, Me.Box223, Me.Box224, Me.Box225, Me.txtChildName, Me.txtFamilyName})
        Me.Detail.Height = 0.2916667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Box193
        '
        Me.Box193.BackColor = System.Drawing.Color.White
        Me.Box193.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box193.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box193.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box193.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box193.Height = 0.2916667!
        Me.Box193.Left = 0.04166667!
        Me.Box193.LineWeight = 0.0!
        Me.Box193.Name = "Box193"
        Me.Box193.RoundingRadius = 9.999999!
        Me.Box193.Tag = ""
        Me.Box193.Top = 0.0!
        Me.Box193.Width = 1.833333!
        '
        'Box194
        '
        Me.Box194.BackColor = System.Drawing.Color.White
        Me.Box194.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box194.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box194.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box194.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box194.Height = 0.2916667!
        Me.Box194.Left = 1.875!
        Me.Box194.LineWeight = 0.0!
        Me.Box194.Name = "Box194"
        Me.Box194.RoundingRadius = 9.999999!
        Me.Box194.Tag = ""
        Me.Box194.Top = 0.0!
        Me.Box194.Width = 1.833333!
        '
        'Box216
        '
        Me.Box216.BackColor = System.Drawing.Color.White
        Me.Box216.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box216.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box216.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box216.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box216.Height = 0.2916667!
        Me.Box216.Left = 3.708333!
        Me.Box216.LineWeight = 0.0!
        Me.Box216.Name = "Box216"
        Me.Box216.RoundingRadius = 9.999999!
        Me.Box216.Tag = ""
        Me.Box216.Top = 0.0!
        Me.Box216.Width = 0.625!
        '
        'Box217
        '
        Me.Box217.BackColor = System.Drawing.Color.White
        Me.Box217.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box217.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box217.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box217.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box217.Height = 0.2916667!
        Me.Box217.Left = 4.333333!
        Me.Box217.LineWeight = 0.0!
        Me.Box217.Name = "Box217"
        Me.Box217.RoundingRadius = 9.999999!
        Me.Box217.Tag = ""
        Me.Box217.Top = 0.0!
        Me.Box217.Width = 0.625!
        '
        'Box218
        '
        Me.Box218.BackColor = System.Drawing.Color.White
        Me.Box218.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box218.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box218.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box218.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box218.Height = 0.2916667!
        Me.Box218.Left = 4.958333!
        Me.Box218.LineWeight = 0.0!
        Me.Box218.Name = "Box218"
        Me.Box218.RoundingRadius = 9.999999!
        Me.Box218.Tag = ""
        Me.Box218.Top = 0.0!
        Me.Box218.Width = 0.625!
        '
        'Box219
        '
        Me.Box219.BackColor = System.Drawing.Color.White
        Me.Box219.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box219.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box219.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box219.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box219.Height = 0.2916667!
        Me.Box219.Left = 5.583333!
        Me.Box219.LineWeight = 0.0!
        Me.Box219.Name = "Box219"
        Me.Box219.RoundingRadius = 9.999999!
        Me.Box219.Tag = ""
        Me.Box219.Top = 0.0!
        Me.Box219.Width = 0.625!
        '
        'Box220
        '
        Me.Box220.BackColor = System.Drawing.Color.White
        Me.Box220.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box220.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box220.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box220.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box220.Height = 0.2916667!
        Me.Box220.Left = 6.208333!
        Me.Box220.LineWeight = 0.0!
        Me.Box220.Name = "Box220"
        Me.Box220.RoundingRadius = 9.999999!
        Me.Box220.Tag = ""
        Me.Box220.Top = 0.0!
        Me.Box220.Width = 0.625!
        '
        'Box221
        '
        Me.Box221.BackColor = System.Drawing.Color.White
        Me.Box221.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box221.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box221.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box221.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box221.Height = 0.2916667!
        Me.Box221.Left = 6.833333!
        Me.Box221.LineWeight = 0.0!
        Me.Box221.Name = "Box221"
        Me.Box221.RoundingRadius = 9.999999!
        Me.Box221.Tag = ""
        Me.Box221.Top = 0.0!
        Me.Box221.Width = 0.625!
        '
        'Box222
        '
        Me.Box222.BackColor = System.Drawing.Color.White
        Me.Box222.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box222.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box222.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box222.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box222.Height = 0.2916667!
        Me.Box222.Left = 7.458333!
        Me.Box222.LineWeight = 0.0!
        Me.Box222.Name = "Box222"
        Me.Box222.RoundingRadius = 9.999999!
        Me.Box222.Tag = ""
        Me.Box222.Top = 0.0!
        Me.Box222.Width = 0.625!
        '
        'Box223
        '
        Me.Box223.BackColor = System.Drawing.Color.White
        Me.Box223.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box223.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box223.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box223.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box223.Height = 0.2916667!
        Me.Box223.Left = 8.083333!
        Me.Box223.LineWeight = 0.0!
        Me.Box223.Name = "Box223"
        Me.Box223.RoundingRadius = 9.999999!
        Me.Box223.Tag = ""
        Me.Box223.Top = 0.0!
        Me.Box223.Width = 0.625!
        '
        'Box224
        '
        Me.Box224.BackColor = System.Drawing.Color.White
        Me.Box224.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box224.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box224.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box224.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box224.Height = 0.2916667!
        Me.Box224.Left = 8.708333!
        Me.Box224.LineWeight = 0.0!
        Me.Box224.Name = "Box224"
        Me.Box224.RoundingRadius = 9.999999!
        Me.Box224.Tag = ""
        Me.Box224.Top = 0.0!
        Me.Box224.Width = 0.625!
        '
        'Box225
        '
        Me.Box225.BackColor = System.Drawing.Color.White
        Me.Box225.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box225.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box225.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box225.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box225.Height = 0.2916667!
        Me.Box225.Left = 9.333333!
        Me.Box225.LineWeight = 0.0!
        Me.Box225.Name = "Box225"
        Me.Box225.RoundingRadius = 9.999999!
        Me.Box225.Tag = ""
        Me.Box225.Top = 0.0!
        Me.Box225.Width = 0.625!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.08333334!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.04166667!
        Me.txtChildName.Width = 1.75!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "ParentName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 1.916667!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "ParentName"
        Me.txtFamilyName.Top = 0.04166667!
        Me.txtFamilyName.Width = 1.75!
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
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ClassNameHeader
        '
        Me.ClassNameHeader.BackColor = System.Drawing.Color.White
        Me.ClassNameHeader.CanGrow = False
        Me.ClassNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.TextBox3, Me.TextBox4, Me.Line1, Me.Label19})
        Me.ClassNameHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.ClassNameHeader.Height = 0.6667!
        Me.ClassNameHeader.Name = "ClassNameHeader"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "ClassName"
        Me.TextBox2.Height = 0.2083!
        Me.TextBox2.Left = 0.0417!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Class Name"
        Me.TextBox2.Top = 0.0417!
        Me.TextBox2.Width = 4.1667!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.33333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0417!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)& "Child Name"
        Me.Label1.Top = 0.3333!
        Me.Label1.Width = 1.8333!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.3333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.875!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label2.Tag = ""
        Me.Label2.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)& "Family Name"
        Me.Label2.Top = 0.3333!
        Me.Label2.Width = 1.8333!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.1667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.708!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label3.Tag = ""
        Me.Label3.Text = "MONDAY"
        Me.Label3.Top = 0.333!
        Me.Label3.Width = 1.25!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.1667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.9583!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "TUESDAY"
        Me.Label4.Top = 0.33!
        Me.Label4.Width = 1.25!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.1667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.2083!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label5.Tag = ""
        Me.Label5.Text = "WEDNESDAY"
        Me.Label5.Top = 0.33!
        Me.Label5.Width = 1.25!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.1667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 7.4583!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "THURSDAY"
        Me.Label6.Top = 0.33!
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
        Me.Label7.Left = 8.708!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "FRIDAY"
        Me.Label7.Top = 0.33!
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
        Me.Label8.Left = 3.7083!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label8.Tag = ""
        Me.Label8.Text = "IN"
        Me.Label8.Top = 0.5!
        Me.Label8.Width = 0.625!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.1667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.958!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label9.Tag = ""
        Me.Label9.Text = "IN"
        Me.Label9.Top = 0.5!
        Me.Label9.Width = 0.625!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.1667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.208!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "IN"
        Me.Label10.Top = 0.5!
        Me.Label10.Width = 0.625!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.1667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 7.458!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label11.Tag = ""
        Me.Label11.Text = "IN"
        Me.Label11.Top = 0.5!
        Me.Label11.Width = 0.625!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.1667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 8.708!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label12.Tag = ""
        Me.Label12.Text = "IN"
        Me.Label12.Top = 0.5!
        Me.Label12.Width = 0.625!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.1667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.333!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label13.Tag = ""
        Me.Label13.Text = "OUT"
        Me.Label13.Top = 0.5!
        Me.Label13.Width = 0.625!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.1667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 5.583!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label14.Tag = ""
        Me.Label14.Text = "OUT"
        Me.Label14.Top = 0.5!
        Me.Label14.Width = 0.625!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.1667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 6.833!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "OUT"
        Me.Label15.Top = 0.5!
        Me.Label15.Width = 0.625!
        '
        'Label16
        '
        Me.Label16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.1667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 8.083!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label16.Tag = ""
        Me.Label16.Text = "OUT"
        Me.Label16.Top = 0.5!
        Me.Label16.Width = 0.625!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.1667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 9.333!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label17.Tag = ""
        Me.Label17.Text = "OUT"
        Me.Label17.Top = 0.5!
        Me.Label17.Width = 0.625!
        '
        'Label18
        '
        Me.Label18.Height = 0.1875!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 6.5!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: right"
        Me.Label18.Tag = ""
        Me.Label18.Text = "WEEK OF"
        Me.Label18.Top = 0.0417!
        Me.Label18.Width = 0.7917!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "BusinessWeekStart"
        Me.TextBox3.Height = 0.1875!
        Me.TextBox3.Left = 7.3333!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-" &
    "align: center"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "BusinessWeekStart"
        Me.TextBox3.Top = 0.0417!
        Me.TextBox3.Width = 0.8333!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "BusinessWeekStop"
        Me.TextBox4.Height = 0.1875!
        Me.TextBox4.Left = 8.25!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-" &
    "align: center"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "BusinessWeekStop"
        Me.TextBox4.Top = 0.0417!
        Me.TextBox4.Width = 0.8333!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 7.333!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.25!
        Me.Line1.Width = 2.624582!
        Me.Line1.X1 = 7.333!
        Me.Line1.X2 = 9.957582!
        Me.Line1.Y1 = 0.25!
        Me.Line1.Y2 = 0.25!
        '
        'Label19
        '
        Me.Label19.Height = 0.1563!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 8.167001!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 8pt; text-align: center"
        Me.Label19.Text = "-"
        Me.Label19.Top = 0.042!
        Me.Label19.Width = 0.0938!
        '
        'ClassNameFooter
        '
        Me.ClassNameFooter.BackColor = System.Drawing.Color.White
        Me.ClassNameFooter.CanGrow = False
        Me.ClassNameFooter.Height = 0.0!
        Me.ClassNameFooter.KeepTogether = True
        Me.ClassNameFooter.Name = "ClassNameFooter"
        Me.ClassNameFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.CanGrow = False
        Me.ProviderNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProvider})
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0.333!
        Me.ProviderNameHeader.KeepTogether = True
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "ProviderName"
        Me.txtProvider.Height = 0.25!
        Me.txtProvider.Left = 0.0417!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
    "align: left"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 0.0417!
        Me.txtProvider.Width = 9.916667!
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        Me.ProviderNameFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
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
        'InitialSheetReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=SQLNCLI10.1;Integrated Security=SSPI;Persist Security Info=False;User ID="""";Initial Catalog= thunderball_development;Data Source=dbserver.example\SQL2005;Initial File Name="""";Server SPN="""""
        OleDBDataSource1.SQL = "EXEC srptInitialSheet 0, 0, 1, 0, '7/23/2012', '7/27/2012', 0"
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSemester, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Box193 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box194 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box216 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box217 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box218 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box219 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box220 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box221 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box222 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box223 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box224 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box225 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSemester As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents BusinessWeekStartHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents BusinessWeekStartFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
