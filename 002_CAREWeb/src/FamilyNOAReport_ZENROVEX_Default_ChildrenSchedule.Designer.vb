<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtvTue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvMon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtrSun = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvSat = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrSat = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrMon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrTue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrWed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrThur = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrFri = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvFri = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvThur = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvWed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtvSun = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtvTue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrSun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvSat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrSat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrTue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrWed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrThur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrFri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvFri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvThur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvWed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvSun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtvTue, Me.txtvMon, Me.TextBox4, Me.Label8, Me.Label5, Me.txtrSun, Me.txtvSat, Me.txtrSat, Me.TextBox5, Me.Label2, Me.Label18, Me.Label3, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.txtrMon, Me.txtrTue, Me.txtrWed, Me.txtrThur, Me.txtrFri, Me.txtvFri, Me.txtvThur, Me.txtvWed, Me.Line2, Me.txtvSun, Me.txtRegularHours, Me.txtVacationHours})
        Me.Detail1.Height = 0.446!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtvTue
        '
        Me.txtvTue.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvTue.DataField = "vTueHours"
        Me.txtvTue.Height = 0.225!
        Me.txtvTue.Left = 5.454001!
        Me.txtvTue.Name = "txtvTue"
        Me.txtvTue.OutputFormat = resources.GetString("txtvTue.OutputFormat")
        Me.txtvTue.Style = "font-family: Arial; font-size: 8.25pt; text-align: center; ddo-char-set: 0"
        Me.txtvTue.Text = "rTueHours"
        Me.txtvTue.Top = 0.225!
        Me.txtvTue.Width = 0.51!
        '
        'txtvMon
        '
        Me.txtvMon.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvMon.DataField = "vMonHours"
        Me.txtvMon.Height = 0.225!
        Me.txtvMon.Left = 4.891002!
        Me.txtvMon.Name = "txtvMon"
        Me.txtvMon.OutputFormat = resources.GetString("txtvMon.OutputFormat")
        Me.txtvMon.Style = "font-family: Arial; font-size: 8.25pt; text-align: center; ddo-char-set: 0"
        Me.txtvMon.Text = "rMonHours"
        Me.txtvMon.Top = 0.225!
        Me.txtvMon.Width = 0.5630002!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "ProgramCode"
        Me.TextBox4.Height = 0.348!
        Me.TextBox4.Left = 3.195!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-family: Arial; font-size: 8.25pt; text-align: center; ddo-char-set: 0"
        Me.TextBox4.Text = "ProgramCode"
        Me.TextBox4.Top = 0.052!
        Me.TextBox4.Width = 0.573!
        '
        'Label8
        '
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.225!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.768!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 0"
        Me.Label8.Text = "Vacation"
        Me.Label8.Top = 0.225!
        Me.Label8.Width = 0.622!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.225!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.768!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 0"
        Me.Label5.Text = "School"
        Me.Label5.Top = 0!
        Me.Label5.Width = 0.622!
        '
        'txtrSun
        '
        Me.txtrSun.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSun.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSun.DataField = "rSunHours"
        Me.txtrSun.Height = 0.225!
        Me.txtrSun.Left = 4.39!
        Me.txtrSun.Name = "txtrSun"
        Me.txtrSun.OutputFormat = resources.GetString("txtrSun.OutputFormat")
        Me.txtrSun.Style = "font-family: Arial; font-size: 8.25pt; text-align: center; ddo-char-set: 0"
        Me.txtrSun.Text = "rSunHours"
        Me.txtrSun.Top = 0!
        Me.txtrSun.Width = 0.51!
        '
        'txtvSat
        '
        Me.txtvSat.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSat.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSat.DataField = "vSatHours"
        Me.txtvSat.Height = 0.225!
        Me.txtvSat.Left = 7.48!
        Me.txtvSat.Name = "txtvSat"
        Me.txtvSat.OutputFormat = resources.GetString("txtvSat.OutputFormat")
        Me.txtvSat.Style = "font-family: Arial; font-size: 8.25pt; text-align: center; ddo-char-set: 0"
        Me.txtvSat.Text = "rSatHours"
        Me.txtvSat.Top = 0.225!
        Me.txtvSat.Width = 0.52!
        '
        'txtrSat
        '
        Me.txtrSat.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSat.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSat.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSat.DataField = "rSatHours"
        Me.txtrSat.Height = 0.225!
        Me.txtrSat.Left = 7.48!
        Me.txtrSat.Name = "txtrSat"
        Me.txtrSat.OutputFormat = resources.GetString("txtrSat.OutputFormat")
        Me.txtrSat.Style = "font-family: Arial; font-size: 8.25pt; text-align: center; ddo-char-set: 0"
        Me.txtrSat.Text = "rSatHours"
        Me.txtrSat.Top = 0!
        Me.txtrSat.Width = 0.52!
        '
        'TextBox5
        '
        Me.TextBox5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.TextBox5.DataField = "ChildName"
        Me.TextBox5.Height = 0.25!
        Me.TextBox5.Left = 0!
        Me.TextBox5.MultiLine = False
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-family: Arial; font-size: 8pt; vertical-align: middle; white-space: nowrap; " &
    "ddo-char-set: 1"
        Me.TextBox5.Text = "ChildName"
        Me.TextBox5.Top = 0!
        Me.TextBox5.Width = 1.592!
        '
        'Label2
        '
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: Arial; font-size: 7pt; font-style: normal; ddo-char-set: 1"
        Me.Label2.Text = "Program:"
        Me.Label2.Top = 0.25!
        Me.Label2.Width = 0.4799999!
        '
        'Label18
        '
        Me.Label18.Height = 0.148!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.592!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: Arial; font-size: 7pt; font-style: normal; ddo-char-set: 1"
        Me.Label18.Text = "DOB:"
        Me.Label18.Top = 0.052!
        Me.Label18.Width = 0.4799999!
        '
        'Label3
        '
        Me.Label3.Height = 0.148!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.592!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: Arial; font-size: 7pt; font-style: normal; ddo-char-set: 1"
        Me.Label3.Text = "Provider:"
        Me.Label3.Top = 0.2!
        Me.Label3.Width = 0.4799999!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "ProgramName"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 0.469!
        Me.TextBox1.MultiLine = False
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-family: Arial; font-size: 7pt; vertical-align: top; white-space: nowrap; dd" &
    "o-char-set: 1"
        Me.TextBox1.Text = "ProgramName"
        Me.TextBox1.Top = 0.25!
        Me.TextBox1.Width = 1.123!
        '
        'TextBox2
        '
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DataField = "BirthDate"
        Me.TextBox2.Height = 0.2!
        Me.TextBox2.Left = 2.072!
        Me.TextBox2.MultiLine = False
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-family: Arial; font-size: 7pt; vertical-align: bottom; white-space: nowrap; " &
    "ddo-char-set: 1"
        Me.TextBox2.Text = "BirthDate"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 1.123!
        '
        'TextBox3
        '
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "ProviderName"
        Me.TextBox3.Height = 0.25!
        Me.TextBox3.Left = 2.072!
        Me.TextBox3.MultiLine = False
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-family: Arial; font-size: 7pt; vertical-align: top; white-space: nowrap; dd" &
    "o-char-set: 1"
        Me.TextBox3.Text = "ProviderName"
        Me.TextBox3.Top = 0.2!
        Me.TextBox3.Width = 1.123!
        '
        'txtrMon
        '
        Me.txtrMon.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrMon.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrMon.DataField = "rMonHours"
        Me.txtrMon.Height = 0.225!
        Me.txtrMon.Left = 4.891!
        Me.txtrMon.Name = "txtrMon"
        Me.txtrMon.OutputFormat = resources.GetString("txtrMon.OutputFormat")
        Me.txtrMon.Style = "font-family: Arial; font-size: 8.25pt; text-align: center; ddo-char-set: 0"
        Me.txtrMon.Text = "rMonHours"
        Me.txtrMon.Top = 0!
        Me.txtrMon.Width = 0.5630002!
        '
        'txtrTue
        '
        Me.txtrTue.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrTue.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrTue.DataField = "rTueHours"
        Me.txtrTue.Height = 0.225!
        Me.txtrTue.Left = 5.454!
        Me.txtrTue.Name = "txtrTue"
        Me.txtrTue.OutputFormat = resources.GetString("txtrTue.OutputFormat")
        Me.txtrTue.Style = "font-family: Arial; font-size: 8.25pt; text-align: center; ddo-char-set: 0"
        Me.txtrTue.Text = "rTueHours"
        Me.txtrTue.Top = 0!
        Me.txtrTue.Width = 0.51!
        '
        'txtrWed
        '
        Me.txtrWed.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrWed.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrWed.DataField = "rWedHours"
        Me.txtrWed.Height = 0.225!
        Me.txtrWed.Left = 5.955!
        Me.txtrWed.Name = "txtrWed"
        Me.txtrWed.OutputFormat = resources.GetString("txtrWed.OutputFormat")
        Me.txtrWed.Style = "font-family: Arial; font-size: 8.25pt; text-align: center; ddo-char-set: 0"
        Me.txtrWed.Text = "rWedHours"
        Me.txtrWed.Top = 0!
        Me.txtrWed.Width = 0.51!
        '
        'txtrThur
        '
        Me.txtrThur.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrThur.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrThur.DataField = "rThuHours"
        Me.txtrThur.Height = 0.225!
        Me.txtrThur.Left = 6.456!
        Me.txtrThur.Name = "txtrThur"
        Me.txtrThur.OutputFormat = resources.GetString("txtrThur.OutputFormat")
        Me.txtrThur.Style = "font-family: Arial; font-size: 8.25pt; text-align: center; ddo-char-set: 0"
        Me.txtrThur.Text = "rThuHours"
        Me.txtrThur.Top = 0!
        Me.txtrThur.Width = 0.51!
        '
        'txtrFri
        '
        Me.txtrFri.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrFri.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrFri.DataField = "rFriHours"
        Me.txtrFri.Height = 0.225!
        Me.txtrFri.Left = 6.957!
        Me.txtrFri.Name = "txtrFri"
        Me.txtrFri.OutputFormat = resources.GetString("txtrFri.OutputFormat")
        Me.txtrFri.Style = "font-family: Arial; font-size: 8.25pt; text-align: center; ddo-char-set: 0"
        Me.txtrFri.Text = "rFriHours"
        Me.txtrFri.Top = 0!
        Me.txtrFri.Width = 0.51!
        '
        'txtvFri
        '
        Me.txtvFri.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvFri.DataField = "vFriHours"
        Me.txtvFri.Height = 0.225!
        Me.txtvFri.Left = 6.957002!
        Me.txtvFri.Name = "txtvFri"
        Me.txtvFri.OutputFormat = resources.GetString("txtvFri.OutputFormat")
        Me.txtvFri.Style = "font-family: Arial; font-size: 7pt; text-align: center; ddo-char-set: 1"
        Me.txtvFri.Text = "rFriHours"
        Me.txtvFri.Top = 0.225!
        Me.txtvFri.Width = 0.51!
        '
        'txtvThur
        '
        Me.txtvThur.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvThur.DataField = "vThuHours"
        Me.txtvThur.Height = 0.225!
        Me.txtvThur.Left = 6.456001!
        Me.txtvThur.Name = "txtvThur"
        Me.txtvThur.OutputFormat = resources.GetString("txtvThur.OutputFormat")
        Me.txtvThur.Style = "font-family: Arial; font-size: 8.25pt; text-align: center; ddo-char-set: 0"
        Me.txtvThur.Text = "rThuHours"
        Me.txtvThur.Top = 0.225!
        Me.txtvThur.Width = 0.51!
        '
        'txtvWed
        '
        Me.txtvWed.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvWed.DataField = "vWedHours"
        Me.txtvWed.Height = 0.225!
        Me.txtvWed.Left = 5.955!
        Me.txtvWed.Name = "txtvWed"
        Me.txtvWed.OutputFormat = resources.GetString("txtvWed.OutputFormat")
        Me.txtvWed.Style = "font-family: Arial; font-size: 8.25pt; text-align: center; ddo-char-set: 0"
        Me.txtvWed.Text = "rWedHours"
        Me.txtvWed.Top = 0.225!
        Me.txtvWed.Width = 0.51!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.45!
        Me.Line2.Width = 8!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 8!
        Me.Line2.Y1 = 0.45!
        Me.Line2.Y2 = 0.45!
        '
        'txtvSun
        '
        Me.txtvSun.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSun.DataField = "vSunHours"
        Me.txtvSun.Height = 0.225!
        Me.txtvSun.Left = 4.390001!
        Me.txtvSun.Name = "txtvSun"
        Me.txtvSun.OutputFormat = resources.GetString("txtvSun.OutputFormat")
        Me.txtvSun.Style = "font-family: Arial; font-size: 8.25pt; text-align: center; ddo-char-set: 0"
        Me.txtvSun.Text = "rSunHours"
        Me.txtvSun.Top = 0.225!
        Me.txtvSun.Width = 0.51!
        '
        'txtRegularHours
        '
        Me.txtRegularHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.DataField = "RegularHours"
        Me.txtRegularHours.Height = 0.225!
        Me.txtRegularHours.Left = 4.39!
        Me.txtRegularHours.Name = "txtRegularHours"
        Me.txtRegularHours.OutputFormat = resources.GetString("txtRegularHours.OutputFormat")
        Me.txtRegularHours.Style = "font-family: Arial; font-size: 6pt; text-align: left; ddo-char-set: 1"
        Me.txtRegularHours.Text = "txtRegularHours"
        Me.txtRegularHours.Top = 0!
        Me.txtRegularHours.Visible = False
        Me.txtRegularHours.Width = 3.609999!
        '
        'txtVacationHours
        '
        Me.txtVacationHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.DataField = "VacationHours"
        Me.txtVacationHours.Height = 0.225!
        Me.txtVacationHours.Left = 4.39!
        Me.txtVacationHours.Name = "txtVacationHours"
        Me.txtVacationHours.OutputFormat = resources.GetString("txtVacationHours.OutputFormat")
        Me.txtVacationHours.Style = "font-family: Arial; font-size: 6pt; text-align: left; ddo-char-set: 1"
        Me.txtVacationHours.Text = "txtVacationHours"
        Me.txtVacationHours.Top = 0.221!
        Me.txtVacationHours.Visible = False
        Me.txtVacationHours.Width = 3.609999!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanShrink = True
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.TextBox20, Me.Label1, Me.Label4, Me.Label7, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Line9, Me.Line1, Me.Line3})
        Me.GroupHeader1.Height = 0.3795!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label6
        '
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label6.Height = 0.4!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: Arial; font-size: 9.75pt; font-style: normal; vertical-align: middle" &
    "; ddo-char-set: 0"
        Me.Label6.Text = "Name(s) of Child(ren) Receiving Services"
        Me.Label6.Top = 0!
        Me.Label6.Width = 3.195!
        '
        'TextBox20
        '
        Me.TextBox20.Height = 0.381!
        Me.TextBox20.Left = 3.768!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "background-color: LightGrey"
        Me.TextBox20.Text = Nothing
        Me.TextBox20.Top = 0.019!
        Me.TextBox20.Width = 0.6220003!
        '
        'Label1
        '
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.4!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.195!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 0"
        Me.Label1.Text = "Program Code"
        Me.Label1.Top = 0!
        Me.Label1.Width = 0.573!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.39!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 0"
        Me.Label4.Text = "Enter Approved Hours of Enrollment"
        Me.Label4.Top = 0!
        Me.Label4.Width = 3.61!
        '
        'Label7
        '
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.2!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.891!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 0"
        Me.Label7.Text = "Mon"
        Me.Label7.Top = 0.2!
        Me.Label7.Width = 0.56!
        '
        'Label9
        '
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.2!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.955!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 0"
        Me.Label9.Text = "Wed"
        Me.Label9.Top = 0.2!
        Me.Label9.Width = 0.51!
        '
        'Label10
        '
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.2!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.456!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 0"
        Me.Label10.Text = "Thu"
        Me.Label10.Top = 0.2!
        Me.Label10.Width = 0.51!
        '
        'Label11
        '
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.2!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.957!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 0"
        Me.Label11.Text = "Fri"
        Me.Label11.Top = 0.2!
        Me.Label11.Width = 0.51!
        '
        'Label12
        '
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.2!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 7.48!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 0"
        Me.Label12.Text = "Sat"
        Me.Label12.Top = 0.2!
        Me.Label12.Width = 0.52!
        '
        'Label13
        '
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.2!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.454!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 0"
        Me.Label13.Text = "Tue"
        Me.Label13.Top = 0.2!
        Me.Label13.Width = 0.51!
        '
        'Label14
        '
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.2!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.39!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: Arial; font-size: 8.25pt; font-style: normal; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 0"
        Me.Label14.Text = "Sun"
        Me.Label14.Top = 0.2!
        Me.Label14.Width = 0.51!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0!
        Me.Line9.LineWeight = 1!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0!
        Me.Line9.Width = 7.959!
        Me.Line9.X1 = 0!
        Me.Line9.X2 = 7.959!
        Me.Line9.Y1 = 0!
        Me.Line9.Y2 = 0!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4!
        Me.Line1.Width = 8!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 8!
        Me.Line1.Y1 = 0.4!
        Me.Line1.Y2 = 0.4!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0!
        Me.Line3.Width = 1!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 1!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 0!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=SQLNCLI10.1;Integrated Security=SSPI;Persist Security Info=False;User " &
    "ID="""";Initial Catalog= thunderball_development;Data Source=SQLSERVER\SQL2005;Initial" &
    " File Name="""";Server SPN="""""
        OleDBDataSource1.SQL = "srptFamilyNOA_ChildSchedule 2636"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.MirrorMargins = True
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: itali" &
            "c", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtvTue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrTue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrThur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrFri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvFri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvThur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtrSun As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtrMon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtrTue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtrWed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtrThur As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtrFri As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtrSat As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtvSat As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtvFri As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtvThur As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtvWed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtvTue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtvMon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtvSun As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtVacationHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
