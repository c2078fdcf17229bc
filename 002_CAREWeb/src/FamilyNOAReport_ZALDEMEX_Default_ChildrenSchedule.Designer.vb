Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_ZALDEMEX_Default_ChildrenSchedule

    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub
    'ActiveReport overrides Dispose to clean up the component list.
    'NOTE: If you are using Designer, it is required to keep the following procedure
    'modified by it.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    'NOTE: The following procedure is required by the Designer
    'It can be modified using the designer.  Do not modify it
    'using the code editor.
    <DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyNOAReport_ZALDEMEX_Default_ChildrenSchedule))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrSun = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text56 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text63 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box65 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box69 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtrFri = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrSat = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRegularHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtvSun = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrMon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvMon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrTue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvTue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrWed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvWed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrThur = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvThur = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvFri = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvSat = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblProgram = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblProvider = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtLOA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVacationHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box72 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box70 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box71 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrSun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrFri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrSat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegularHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvSun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrTue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvTue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrWed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvWed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrThur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvThur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvFri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvSat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLOA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVacationHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text63, Me.Box69, Me.txtChildName, Me.txtrSun, Me.Text56, Me.txtProvider, Me.txtrFri, Me.txtrSat, Me.Label23, Me.Label24, Me.txtvSun, Me.txtrMon, Me.txtvMon, Me.txtrTue, Me.txtvTue, Me.txtrWed, Me.txtvWed, Me.txtrThur, Me.txtvThur, Me.txtvFri, Me.txtvSat, Me.Label57, Me.txtProgramName, Me.lblProgram, Me.lblProvider, Me.txtLOA, Me.txtVacationHours, Me.txtRegularHours, Me.Box65})
        Me.Detail1.Height = 0.4399445!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1671666!
        Me.txtChildName.Left = 0.042!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtChildName.Tag = "Source=ChildName"
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.021!
        Me.txtChildName.Width = 1.75!
        '
        'txtrSun
        '
        Me.txtrSun.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSun.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSun.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSun.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSun.DataField = "rSunHours"
        Me.txtrSun.Height = 0.225!
        Me.txtrSun.Left = 4.708667!
        Me.txtrSun.Name = "txtrSun"
        Me.txtrSun.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtrSun.Tag = "Source=rSunday"
        Me.txtrSun.Text = "rSunHours"
        Me.txtrSun.Top = 0.000166662!
        Me.txtrSun.Width = 0.4583333!
        '
        'Text56
        '
        Me.Text56.DataField = "BirthDate"
        Me.Text56.Height = 0.188!
        Me.Text56.Left = 2.125333!
        Me.Text56.Name = "Text56"
        Me.Text56.OutputFormat = resources.GetString("Text56.OutputFormat")
        Me.Text56.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text56.Tag = ""
        Me.Text56.Text = "BirthDate"
        Me.Text56.Top = 0.021!
        Me.Text56.Width = 0.925!
        '
        'Text63
        '
        Me.Text63.DataField = "ProgramCode"
        Me.Text63.Height = 0.3448334!
        Me.Text63.Left = 3.425!
        Me.Text63.Name = "Text63"
        Me.Text63.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text63.Tag = ""
        Me.Text63.Text = "ProgramCode"
        Me.Text63.Top = 0.021!
        Me.Text63.Width = 0.683!
        '
        'Box65
        '
        Me.Box65.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box65.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Height = 0.4498334!
        Me.Box65.Left = 0.0003333241!
        Me.Box65.Name = "Box65"
        Me.Box65.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box65.Tag = ""
        Me.Box65.Top = 0.000166662!
        Me.Box65.Width = 3.425!
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "ProviderName"
        Me.txtProvider.Height = 0.1788333!
        Me.txtProvider.Left = 2.125667!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 0.225!
        Me.txtProvider.Width = 1.25!
        '
        'Box69
        '
        Me.Box69.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Height = 0.4498334!
        Me.Box69.Left = 3.425333!
        Me.Box69.Name = "Box69"
        Me.Box69.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box69.Tag = ""
        Me.Box69.Top = 0.000166662!
        Me.Box69.Width = 0.7416667!
        '
        'txtrFri
        '
        Me.txtrFri.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrFri.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrFri.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrFri.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrFri.DataField = "rFriHours"
        Me.txtrFri.Height = 0.225!
        Me.txtrFri.Left = 7.125334!
        Me.txtrFri.Name = "txtrFri"
        Me.txtrFri.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtrFri.Tag = "Source=rFriday"
        Me.txtrFri.Text = "rFriHours"
        Me.txtrFri.Top = 0.000166662!
        Me.txtrFri.Width = 0.4583333!
        '
        'txtrSat
        '
        Me.txtrSat.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSat.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSat.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSat.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSat.DataField = "rSatHours"
        Me.txtrSat.Height = 0.225!
        Me.txtrSat.Left = 7.583667!
        Me.txtrSat.Name = "txtrSat"
        Me.txtrSat.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtrSat.Tag = "Source=rSatday"
        Me.txtrSat.Text = "rSatHours"
        Me.txtrSat.Top = 0.000166662!
        Me.txtrSat.Width = 0.4156677!
        '
        'txtRegularHours
        '
        Me.txtRegularHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRegularHours.DataField = "RegularHours"
        Me.txtRegularHours.Height = 0.225!
        Me.txtRegularHours.Left = 4.709!
        Me.txtRegularHours.Name = "txtRegularHours"
        Me.txtRegularHours.OutputFormat = resources.GetString("txtRegularHours.OutputFormat")
        Me.txtRegularHours.Style = "font-family: Arial; font-size: 6pt; text-align: left; ddo-char-set: 1"
        Me.txtRegularHours.Text = "txtRegularHours"
        Me.txtRegularHours.Top = -4.365575E-11!
        Me.txtRegularHours.Visible = False
        Me.txtRegularHours.Width = 3.290999!
        '
        'Label23
        '
        Me.Label23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.225!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.167!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = "School"
        Me.Label23.Top = 0.000166662!
        Me.Label23.Width = 0.5416667!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.225!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 4.167!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 6.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Vacation"
        Me.Label24.Top = 0.225!
        Me.Label24.Width = 0.5409999!
        '
        'txtvSun
        '
        Me.txtvSun.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSun.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSun.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSun.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSun.DataField = "vSunHours"
        Me.txtvSun.Height = 0.225!
        Me.txtvSun.Left = 4.709!
        Me.txtvSun.Name = "txtvSun"
        Me.txtvSun.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtvSun.Tag = "Source=vSunday"
        Me.txtvSun.Text = "vSunHours"
        Me.txtvSun.Top = 0.225!
        Me.txtvSun.Width = 0.4583333!
        '
        'txtrMon
        '
        Me.txtrMon.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrMon.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrMon.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrMon.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrMon.DataField = "rMonHours"
        Me.txtrMon.Height = 0.225!
        Me.txtrMon.Left = 5.167!
        Me.txtrMon.Name = "txtrMon"
        Me.txtrMon.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtrMon.Tag = "Source=rMonday"
        Me.txtrMon.Text = "rMonHours"
        Me.txtrMon.Top = 0.000166662!
        Me.txtrMon.Width = 0.5!
        '
        'txtvMon
        '
        Me.txtvMon.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvMon.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvMon.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvMon.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvMon.DataField = "vMonHours"
        Me.txtvMon.Height = 0.225!
        Me.txtvMon.Left = 5.166333!
        Me.txtvMon.Name = "txtvMon"
        Me.txtvMon.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtvMon.Tag = "Source=vMonday"
        Me.txtvMon.Text = "vMonHours"
        Me.txtvMon.Top = 0.225!
        Me.txtvMon.Width = 0.5!
        '
        'txtrTue
        '
        Me.txtrTue.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrTue.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrTue.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrTue.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrTue.DataField = "rTueHours"
        Me.txtrTue.Height = 0.225!
        Me.txtrTue.Left = 5.667!
        Me.txtrTue.Name = "txtrTue"
        Me.txtrTue.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtrTue.Tag = "Source=rTuesday"
        Me.txtrTue.Text = "rTueHours"
        Me.txtrTue.Top = 0.000166662!
        Me.txtrTue.Width = 0.4583333!
        '
        'txtvTue
        '
        Me.txtvTue.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvTue.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvTue.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvTue.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvTue.DataField = "vTueHours"
        Me.txtvTue.Height = 0.225!
        Me.txtvTue.Left = 5.666333!
        Me.txtvTue.Name = "txtvTue"
        Me.txtvTue.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtvTue.Tag = "Source=vTuesday"
        Me.txtvTue.Text = "vTueHours"
        Me.txtvTue.Top = 0.225!
        Me.txtvTue.Width = 0.4583333!
        '
        'txtrWed
        '
        Me.txtrWed.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrWed.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrWed.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrWed.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrWed.DataField = "rWedHours"
        Me.txtrWed.Height = 0.225!
        Me.txtrWed.Left = 6.125334!
        Me.txtrWed.Name = "txtrWed"
        Me.txtrWed.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtrWed.Tag = "Source=rWednesday"
        Me.txtrWed.Text = "rWedHours"
        Me.txtrWed.Top = 0.000166662!
        Me.txtrWed.Width = 0.5416667!
        '
        'txtvWed
        '
        Me.txtvWed.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvWed.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvWed.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvWed.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvWed.DataField = "vWedHours"
        Me.txtvWed.Height = 0.225!
        Me.txtvWed.Left = 6.124667!
        Me.txtvWed.Name = "txtvWed"
        Me.txtvWed.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtvWed.Tag = "Source=vWednesday"
        Me.txtvWed.Text = "vWedHours"
        Me.txtvWed.Top = 0.225!
        Me.txtvWed.Width = 0.5416667!
        '
        'txtrThur
        '
        Me.txtrThur.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrThur.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrThur.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrThur.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrThur.DataField = "rThuHours"
        Me.txtrThur.Height = 0.225!
        Me.txtrThur.Left = 6.667!
        Me.txtrThur.Name = "txtrThur"
        Me.txtrThur.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtrThur.Tag = "Source=rThursday"
        Me.txtrThur.Text = "rThuHours"
        Me.txtrThur.Top = 0.000166662!
        Me.txtrThur.Width = 0.4583333!
        '
        'txtvThur
        '
        Me.txtvThur.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvThur.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvThur.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvThur.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvThur.DataField = "vThuHours"
        Me.txtvThur.Height = 0.225!
        Me.txtvThur.Left = 6.666333!
        Me.txtvThur.Name = "txtvThur"
        Me.txtvThur.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtvThur.Tag = "Source=vThursday"
        Me.txtvThur.Text = "vThuHours"
        Me.txtvThur.Top = 0.225!
        Me.txtvThur.Width = 0.4583333!
        '
        'txtvFri
        '
        Me.txtvFri.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvFri.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvFri.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvFri.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvFri.DataField = "vFriHours"
        Me.txtvFri.Height = 0.225!
        Me.txtvFri.Left = 7.124667!
        Me.txtvFri.Name = "txtvFri"
        Me.txtvFri.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtvFri.Tag = "Source=vFriday"
        Me.txtvFri.Text = "vFriHours"
        Me.txtvFri.Top = 0.225!
        Me.txtvFri.Width = 0.4583333!
        '
        'txtvSat
        '
        Me.txtvSat.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSat.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSat.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSat.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSat.DataField = "vSatHours"
        Me.txtvSat.Height = 0.225!
        Me.txtvSat.Left = 7.583!
        Me.txtvSat.Name = "txtvSat"
        Me.txtvSat.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtvSat.Tag = "Source=vSaturday"
        Me.txtvSat.Text = "vSatHours"
        Me.txtvSat.Top = 0.225!
        Me.txtvSat.Width = 0.4156675!
        '
        'Label57
        '
        Me.Label57.Height = 0.167!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 1.833667!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label57.Tag = ""
        Me.Label57.Text = "DOB:"
        Me.Label57.Top = 0.021!
        Me.Label57.Width = 0.2916667!
        '
        'txtProgramName
        '
        Me.txtProgramName.DataField = "ProgramName"
        Me.txtProgramName.Height = 0.1788333!
        Me.txtProgramName.Left = 0.5840001!
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtProgramName.Tag = ""
        Me.txtProgramName.Text = "ProgramName"
        Me.txtProgramName.Top = 0.225!
        Me.txtProgramName.Width = 1.208333!
        '
        'lblProgram
        '
        Me.lblProgram.Height = 0.18925!
        Me.lblProgram.HyperLink = Nothing
        Me.lblProgram.Left = 0.08400009!
        Me.lblProgram.Name = "lblProgram"
        Me.lblProgram.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.lblProgram.Tag = ""
        Me.lblProgram.Text = "Program:"
        Me.lblProgram.Top = 0.225!
        Me.lblProgram.Width = 0.4791667!
        '
        'lblProvider
        '
        Me.lblProvider.Height = 0.18925!
        Me.lblProvider.HyperLink = Nothing
        Me.lblProvider.Left = 1.834!
        Me.lblProvider.Name = "lblProvider"
        Me.lblProvider.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.lblProvider.Tag = ""
        Me.lblProvider.Text = "Prov."
        Me.lblProvider.Top = 0.225!
        Me.lblProvider.Width = 0.2916666!
        '
        'txtLOA
        '
        Me.txtLOA.DataField = "LOA"
        Me.txtLOA.Height = 0.1666667!
        Me.txtLOA.Left = 2.917!
        Me.txtLOA.Name = "txtLOA"
        Me.txtLOA.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtLOA.Tag = ""
        Me.txtLOA.Text = "LOA"
        Me.txtLOA.Top = 0.000166662!
        Me.txtLOA.Visible = False
        Me.txtLOA.Width = 0.4583333!
        '
        'txtVacationHours
        '
        Me.txtVacationHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVacationHours.DataField = "VacationHours"
        Me.txtVacationHours.Height = 0.234!
        Me.txtVacationHours.Left = 4.709!
        Me.txtVacationHours.Name = "txtVacationHours"
        Me.txtVacationHours.OutputFormat = resources.GetString("txtVacationHours.OutputFormat")
        Me.txtVacationHours.Style = "font-family: Arial; font-size: 6pt; text-align: left; ddo-char-set: 1"
        Me.txtVacationHours.Text = "txtVacationHours"
        Me.txtVacationHours.Top = 0.216!
        Me.txtVacationHours.Visible = False
        Me.txtVacationHours.Width = 3.290999!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanShrink = True
        GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Box72, Me.Label74, Me.Box70, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Box71})
        GroupHeader1.Height = 0.4333332!
        GroupHeader1.KeepTogether = True
        GroupHeader1.Name = "GroupHeader1"
        '
        'Box72
        '
        Me.Box72.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box72.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box72.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box72.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box72.Height = 0.431!
        Me.Box72.Left = 0.0!
        Me.Box72.Name = "Box72"
        Me.Box72.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box72.Tag = ""
        Me.Box72.Top = 0.0!
        Me.Box72.Width = 3.425!
        '
        'Label74
        '
        Me.Label74.Height = 0.375!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 3.425!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label74.Tag = ""
        Me.Label74.Text = "Program Code"
        Me.Label74.Top = 0.0!
        Me.Label74.Width = 0.742!
        '
        'Box70
        '
        Me.Box70.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Height = 0.431!
        Me.Box70.Left = 3.425!
        Me.Box70.Name = "Box70"
        Me.Box70.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box70.Tag = ""
        Me.Box70.Top = 0.0!
        Me.Box70.Width = 0.742!
        '
        'Label2
        '
        Me.Label2.Height = 0.431!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.042!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Name(s) of Child(ren) Receiving Services"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 3.268!
        '
        'Label5
        '
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.233!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.708001!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Enter Approved Hours of Enrollment"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 3.291333!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.238!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.708001!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Sun."
        Me.Label6.Top = 0.194!
        Me.Label6.Width = 0.4590001!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.238!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.166999!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Mon."
        Me.Label7.Top = 0.193!
        Me.Label7.Width = 0.5!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.238!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.666999!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Tues."
        Me.Label8.Top = 0.194!
        Me.Label8.Width = 0.4579997!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.238!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 6.125!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Wed."
        Me.Label9.Top = 0.193!
        Me.Label9.Width = 0.5419998!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.238!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.666999!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Thurs."
        Me.Label10.Top = 0.193!
        Me.Label10.Width = 0.4580002!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.238!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 7.125!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Fri."
        Me.Label11.Top = 0.193!
        Me.Label11.Width = 0.4580002!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.238!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 7.583!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Sat."
        Me.Label12.Top = 0.193!
        Me.Label12.Width = 0.4159718!
        '
        'Box71
        '
        Me.Box71.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Box71.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Height = 0.431!
        Me.Box71.Left = 4.166999!
        Me.Box71.Name = "Box71"
        Me.Box71.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box71.Tag = ""
        Me.Box71.Top = 0.0!
        Me.Box71.Width = 0.5409999!
        '
        'GroupFooter1
        '
        GroupFooter1.Height = 0.0!
        GroupFooter1.Name = "GroupFooter1"
        '
        'FamilyNOAReport_ZALDEMEX_Default_ChildrenSchedule
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=SQLNCLI10.1;Integrated Security=SSPI;Persist Security Info=False;User ID="""";Initial Catalog= thunderball_development;Data Source=sql.example\SQL2005;Initial File Name="""";Server SPN="""""
        OleDBDataSource1.SQL = "srptFamilyNOA_ChildSchedule 2636"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.MirrorMargins = True
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.016001!
        Me.Sections.Add(GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weigh" &
            "t: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-styl" &
            "e: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrFri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegularHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrTue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvTue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrThur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvThur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvFri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLOA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacationHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtrSun As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text56 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text63 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box65 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box69 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtrFri As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtrSat As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRegularHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtvSun As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtrMon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtvMon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtrTue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtvTue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtrWed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtvWed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtrThur As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtvThur As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtvFri As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtvSat As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblProgram As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblProvider As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtLOA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVacationHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box72 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box70 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box71 As GrapeCity.ActiveReports.SectionReportModel.Shape
End Class
