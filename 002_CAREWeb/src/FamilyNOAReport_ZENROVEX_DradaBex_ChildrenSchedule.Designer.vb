<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class FamilyNOAReport_ZENROVEX_DradaBex_ChildrenSchedule
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyNOAReport_ZENROVEX_DradaBex_ChildrenSchedule))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box65 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtrSun = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvSun = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrMon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvMon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrTue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvTue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrWed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvWed = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrThur = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvThur = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrFri = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvFri = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrSat = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvSat = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text56 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box69 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtCategory = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box70 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box71 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrSun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvSun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrTue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvTue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrWed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvWed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrThur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvThur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrFri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvFri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrSat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvSat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box65, Me.txtChildName, Me.Label23, Me.Label24, Me.txtrSun, Me.txtvSun, Me.txtrMon, Me.txtvMon, Me.txtrTue, Me.txtvTue, Me.txtrWed, Me.txtvWed, Me.txtrThur, Me.txtvThur, Me.txtrFri, Me.txtvFri, Me.txtrSat, Me.txtvSat, Me.Text56, Me.Box69, Me.txtCategory, Me.txtProvider, Me.Label69, Me.Box70})
        Me.Detail1.Height = 0.34375!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Box65
        '
        Me.Box65.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Height = 0.3333333!
        Me.Box65.Left = 0.0!
        Me.Box65.Name = "Box65"
        Me.Box65.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box65.Tag = ""
        Me.Box65.Top = 0.0!
        Me.Box65.Width = 3.625!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1458333!
        Me.txtChildName.Left = 1.666667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = "Source=ChildName"
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.916667!
        '
        'Label23
        '
        Me.Label23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.625!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = "School"
        Me.Label23.Top = 0.0!
        Me.Label23.Width = 0.5416667!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.1666667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.625!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Vacation"
        Me.Label24.Top = 0.1666667!
        Me.Label24.Width = 0.5416667!
        '
        'txtrSun
        '
        Me.txtrSun.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSun.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSun.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSun.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSun.DataField = "rSunHours"
        Me.txtrSun.Height = 0.1666667!
        Me.txtrSun.Left = 7.458333!
        Me.txtrSun.Name = "txtrSun"
        Me.txtrSun.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtrSun.Tag = "Source=rSunday"
        Me.txtrSun.Text = "rSunHours"
        Me.txtrSun.Top = 0.0!
        Me.txtrSun.Width = 0.5416667!
        '
        'txtvSun
        '
        Me.txtvSun.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSun.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSun.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSun.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSun.DataField = "vSunHours"
        Me.txtvSun.Height = 0.1666667!
        Me.txtvSun.Left = 7.458333!
        Me.txtvSun.Name = "txtvSun"
        Me.txtvSun.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtvSun.Tag = "Source=vSunday"
        Me.txtvSun.Text = "vSunHours"
        Me.txtvSun.Top = 0.1666667!
        Me.txtvSun.Width = 0.5416667!
        '
        'txtrMon
        '
        Me.txtrMon.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrMon.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrMon.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrMon.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrMon.DataField = "rMonHours"
        Me.txtrMon.Height = 0.1666667!
        Me.txtrMon.Left = 4.171528!
        Me.txtrMon.Name = "txtrMon"
        Me.txtrMon.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtrMon.Tag = "Source=rMonday"
        Me.txtrMon.Text = "rMonHours"
        Me.txtrMon.Top = 0.0!
        Me.txtrMon.Width = 0.5833333!
        '
        'txtvMon
        '
        Me.txtvMon.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvMon.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvMon.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvMon.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvMon.DataField = "vMonHours"
        Me.txtvMon.Height = 0.1666667!
        Me.txtvMon.Left = 4.171528!
        Me.txtvMon.Name = "txtvMon"
        Me.txtvMon.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtvMon.Tag = "Source=vMonday"
        Me.txtvMon.Text = "vMonHours"
        Me.txtvMon.Top = 0.1666667!
        Me.txtvMon.Width = 0.5833333!
        '
        'txtrTue
        '
        Me.txtrTue.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrTue.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrTue.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrTue.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrTue.DataField = "rTueHours"
        Me.txtrTue.Height = 0.1666667!
        Me.txtrTue.Left = 4.75!
        Me.txtrTue.Name = "txtrTue"
        Me.txtrTue.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtrTue.Tag = "Source=rTuesday"
        Me.txtrTue.Text = "rTueHours"
        Me.txtrTue.Top = 0.0!
        Me.txtrTue.Width = 0.5416667!
        '
        'txtvTue
        '
        Me.txtvTue.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvTue.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvTue.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvTue.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvTue.DataField = "vTueHours"
        Me.txtvTue.Height = 0.1666667!
        Me.txtvTue.Left = 4.75!
        Me.txtvTue.Name = "txtvTue"
        Me.txtvTue.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtvTue.Tag = "Source=vTuesday"
        Me.txtvTue.Text = "vTueHours"
        Me.txtvTue.Top = 0.1666667!
        Me.txtvTue.Width = 0.5416667!
        '
        'txtrWed
        '
        Me.txtrWed.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrWed.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrWed.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrWed.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrWed.DataField = "rWedHours"
        Me.txtrWed.Height = 0.1666667!
        Me.txtrWed.Left = 5.291667!
        Me.txtrWed.Name = "txtrWed"
        Me.txtrWed.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtrWed.Tag = "Source=rWednesday"
        Me.txtrWed.Text = "rWedHours"
        Me.txtrWed.Top = 0.0!
        Me.txtrWed.Width = 0.5833333!
        '
        'txtvWed
        '
        Me.txtvWed.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvWed.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvWed.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvWed.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvWed.DataField = "vWedHours"
        Me.txtvWed.Height = 0.1666667!
        Me.txtvWed.Left = 5.291667!
        Me.txtvWed.Name = "txtvWed"
        Me.txtvWed.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtvWed.Tag = "Source=vWednesday"
        Me.txtvWed.Text = "vWedHours"
        Me.txtvWed.Top = 0.1666667!
        Me.txtvWed.Width = 0.5833333!
        '
        'txtrThur
        '
        Me.txtrThur.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrThur.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrThur.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrThur.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrThur.DataField = "rThuHours"
        Me.txtrThur.Height = 0.1666667!
        Me.txtrThur.Left = 5.875!
        Me.txtrThur.Name = "txtrThur"
        Me.txtrThur.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtrThur.Tag = "Source=rThursday"
        Me.txtrThur.Text = "rThuHours"
        Me.txtrThur.Top = 0.0!
        Me.txtrThur.Width = 0.5416667!
        '
        'txtvThur
        '
        Me.txtvThur.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvThur.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvThur.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvThur.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvThur.DataField = "vThuHours"
        Me.txtvThur.Height = 0.1666667!
        Me.txtvThur.Left = 5.875!
        Me.txtvThur.Name = "txtvThur"
        Me.txtvThur.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtvThur.Tag = "Source=vThursday"
        Me.txtvThur.Text = "vThuHours"
        Me.txtvThur.Top = 0.1666667!
        Me.txtvThur.Width = 0.5416667!
        '
        'txtrFri
        '
        Me.txtrFri.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrFri.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrFri.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrFri.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrFri.DataField = "rFriHours"
        Me.txtrFri.Height = 0.1666667!
        Me.txtrFri.Left = 6.416667!
        Me.txtrFri.Name = "txtrFri"
        Me.txtrFri.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtrFri.Tag = "Source=rFriday"
        Me.txtrFri.Text = "rFriHours"
        Me.txtrFri.Top = 0.0!
        Me.txtrFri.Width = 0.5416667!
        '
        'txtvFri
        '
        Me.txtvFri.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvFri.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvFri.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvFri.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvFri.DataField = "vFriHours"
        Me.txtvFri.Height = 0.1666667!
        Me.txtvFri.Left = 6.416667!
        Me.txtvFri.Name = "txtvFri"
        Me.txtvFri.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtvFri.Tag = "Source=vFriday"
        Me.txtvFri.Text = "vFriHours"
        Me.txtvFri.Top = 0.1666667!
        Me.txtvFri.Width = 0.5416667!
        '
        'txtrSat
        '
        Me.txtrSat.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSat.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSat.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSat.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSat.DataField = "rSatHours"
        Me.txtrSat.Height = 0.1666667!
        Me.txtrSat.Left = 6.958333!
        Me.txtrSat.Name = "txtrSat"
        Me.txtrSat.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtrSat.Tag = "Source=rSatday"
        Me.txtrSat.Text = "rSatHours"
        Me.txtrSat.Top = 0.0!
        Me.txtrSat.Width = 0.5!
        '
        'txtvSat
        '
        Me.txtvSat.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSat.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSat.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSat.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSat.DataField = "vSatHours"
        Me.txtvSat.Height = 0.1666667!
        Me.txtvSat.Left = 6.958333!
        Me.txtvSat.Name = "txtvSat"
        Me.txtvSat.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtvSat.Tag = "Source=vSaturday"
        Me.txtvSat.Text = "vSatHours"
        Me.txtvSat.Top = 0.1666667!
        Me.txtvSat.Width = 0.5!
        '
        'Text56
        '
        Me.Text56.DataField = "BirthDate"
        Me.Text56.Height = 0.1458333!
        Me.Text56.Left = 0.8958333!
        Me.Text56.Name = "Text56"
        Me.Text56.OutputFormat = resources.GetString("Text56.OutputFormat")
        Me.Text56.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text56.Tag = ""
        Me.Text56.Text = "BirthDate"
        Me.Text56.Top = 0.1041667!
        Me.Text56.Width = 0.7083333!
        '
        'Box69
        '
        Me.Box69.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Height = 0.3333333!
        Me.Box69.Left = 0.0!
        Me.Box69.Name = "Box69"
        Me.Box69.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box69.Tag = ""
        Me.Box69.Top = 0.0!
        Me.Box69.Width = 0.875!
        '
        'txtCategory
        '
        Me.txtCategory.DataField = "NOACode"
        Me.txtCategory.Height = 0.1458333!
        Me.txtCategory.Left = 0.04166667!
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtCategory.Tag = ""
        Me.txtCategory.Text = "NOACode"
        Me.txtCategory.Top = 0.1041667!
        Me.txtCategory.Width = 0.7916667!
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "ProviderName"
        Me.txtProvider.Height = 0.1458333!
        Me.txtProvider.Left = 2.166667!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 0.1659722!
        Me.txtProvider.Width = 1.375!
        '
        'Label69
        '
        Me.Label69.Height = 0.1458333!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 1.75!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label69.Tag = ""
        Me.Label69.Text = "Provider:"
        Me.Label69.Top = 0.1666667!
        Me.Label69.Width = 0.4166667!
        '
        'Box70
        '
        Me.Box70.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Height = 0.3333333!
        Me.Box70.Left = 0.8800001!
        Me.Box70.Name = "Box70"
        Me.Box70.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box70.Tag = ""
        Me.Box70.Top = 0.0!
        Me.Box70.Width = 0.75!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label66, Me.Label67, Me.Label68, Me.Box71})
        Me.ReportHeader.Height = 0.1666667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 7.458333!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Sun"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.5416667!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.166667!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Mon"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 0.5833333!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.75!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Tue"
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 0.5416667!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.296528!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Wed"
        Me.Label9.Top = 0.0!
        Me.Label9.Width = 0.5833333!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.875!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Thu"
        Me.Label10.Top = 0.0!
        Me.Label10.Width = 0.5416667!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.416667!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Fri"
        Me.Label11.Top = 0.0!
        Me.Label11.Width = 0.5416667!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 6.963194!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Sat"
        Me.Label12.Top = 0.0!
        Me.Label12.Width = 0.5!
        '
        'Label66
        '
        Me.Label66.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Height = 0.1666667!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.004861111!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label66.Tag = ""
        Me.Label66.Text = "CATEGORY"
        Me.Label66.Top = 0.0!
        Me.Label66.Width = 0.875!
        '
        'Label67
        '
        Me.Label67.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Height = 0.1666667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.8798611!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label67.Tag = ""
        Me.Label67.Text = "DOB"
        Me.Label67.Top = 0.0!
        Me.Label67.Width = 0.75!
        '
        'Label68
        '
        Me.Label68.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Height = 0.1666667!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 1.625!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label68.Tag = ""
        Me.Label68.Text = "CHILD'S NAME"
        Me.Label68.Top = 0.0!
        Me.Label68.Width = 2.0!
        '
        'Box71
        '
        Me.Box71.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Height = 0.1666667!
        Me.Box71.Left = 3.625!
        Me.Box71.Name = "Box71"
        Me.Box71.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box71.Tag = ""
        Me.Box71.Top = 0.0!
        Me.Box71.Width = 0.5416667!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'FamilyNOAReport_ZENROVEX_DradaBex_ChildrenSchedule
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERep" &
    "ort2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_ChildSchedule]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.010416!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explici*/"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" &
            "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrTue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvTue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvWed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrThur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvThur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrFri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvFri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtrSun As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvSun As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrMon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvMon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrTue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvTue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrWed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvWed As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrThur As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvThur As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrFri As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvFri As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrSat As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvSat As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text56 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Box65 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box69 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box70 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtCategory As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box71 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
End Class
