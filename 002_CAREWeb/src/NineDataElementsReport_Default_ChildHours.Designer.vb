<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NineDataElementsReport_Default_ChildHours
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Do not change this method; put all cleanup code in Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(NineDataElementsReport_Default_ChildHours))
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label376 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label377 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtrMonHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrTueHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrWedHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrThuHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrFriHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrSatHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtrSunHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvMonHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvTueHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvWedHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvThuHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvFriHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvSatHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtvSunHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label451 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label452 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label453 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label454 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label455 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label456 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label457 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label458 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line460 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label461 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrMonHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrTueHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrWedHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrThuHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrFriHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrSatHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtrSunHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvMonHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvTueHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvWedHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvThuHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvFriHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvSatHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvSunHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label453, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label455, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label456, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label458, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label100, Me.Label376, Me.Label377, Me.txtrMonHours, Me.txtrTueHours, Me.txtrWedHours, Me.txtrThuHours, Me.txtrFriHours, Me.txtrSatHours, Me.txtrSunHours, Me.txtvMonHours, Me.txtvTueHours, Me.txtvWedHours, Me.txtvThuHours, Me.txtvFriHours, Me.txtvSatHours, Me.txtvSunHours, Me.txtChildName, Me.Label451, Me.Label452, Me.Label453, Me.Label454, Me.Label455, Me.Label456, Me.Label457, Me.Label458, Me.Line460, Me.Label461})
        Me.Detail.Height = 0.3333333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Child:"
        Me.Label4.Top = 0.15625!
        Me.Label4.Width = 0.34375!
        '
        'Label41
        '
        Me.Label41.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Height = 0.1666667!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 2.645833!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label41.Tag = ""
        Me.Label41.Text = "M"
        Me.Label41.Top = 0.0!
        Me.Label41.Width = 0.2916667!
        '
        'Label42
        '
        Me.Label42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.1666667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 2.9375!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label42.Tag = ""
        Me.Label42.Text = "T"
        Me.Label42.Top = 0.0!
        Me.Label42.Width = 0.2916667!
        '
        'Label43
        '
        Me.Label43.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Height = 0.1666667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 3.229167!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label43.Tag = ""
        Me.Label43.Text = "W"
        Me.Label43.Top = 0.0!
        Me.Label43.Width = 0.2916667!
        '
        'Label44
        '
        Me.Label44.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.520833!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label44.Tag = ""
        Me.Label44.Text = "TH"
        Me.Label44.Top = 0.0!
        Me.Label44.Width = 0.2916667!
        '
        'Label45
        '
        Me.Label45.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Height = 0.1666667!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 3.8125!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label45.Tag = ""
        Me.Label45.Text = "F"
        Me.Label45.Top = 0.0!
        Me.Label45.Width = 0.2916667!
        '
        'Label46
        '
        Me.Label46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Height = 0.1666667!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 4.104167!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label46.Tag = ""
        Me.Label46.Text = "SA"
        Me.Label46.Top = 0.0!
        Me.Label46.Width = 0.2916667!
        '
        'Label47
        '
        Me.Label47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.395833!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label47.Tag = ""
        Me.Label47.Text = "SU"
        Me.Label47.Top = 0.0!
        Me.Label47.Width = 0.3333333!
        '
        'Label100
        '
        Me.Label100.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Height = 0.1666667!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 2.479167!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label100.Tag = ""
        Me.Label100.Text = ""
        Me.Label100.Top = 0.0!
        Me.Label100.Width = 0.1666667!
        '
        'Label376
        '
        Me.Label376.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Height = 0.15625!
        Me.Label376.HyperLink = Nothing
        Me.Label376.Left = 2.802083!
        Me.Label376.Name = "Label376"
        Me.Label376.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label376.Tag = ""
        Me.Label376.Text = "R"
        Me.Label376.Top = 0.1666667!
        Me.Label376.Width = 0.2083333!
        '
        'Label377
        '
        Me.Label377.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label377.Height = 0.15625!
        Me.Label377.HyperLink = Nothing
        Me.Label377.Left = 4.802083!
        Me.Label377.Name = "Label377"
        Me.Label377.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label377.Tag = ""
        Me.Label377.Text = "V"
        Me.Label377.Top = 0.1666667!
        Me.Label377.Width = 0.1666667!
        '
        'txtrMonHours
        '
        Me.txtrMonHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrMonHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrMonHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrMonHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrMonHours.DataField = "rMonHours"
        Me.txtrMonHours.Height = 0.15625!
        Me.txtrMonHours.Left = 2.645833!
        Me.txtrMonHours.Name = "txtrMonHours"
        Me.txtrMonHours.OutputFormat = resources.GetString("txtrMonHours.OutputFormat")
        Me.txtrMonHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtrMonHours.Tag = "Source=rMonday"
        Me.txtrMonHours.Text = "rMonHours"
        Me.txtrMonHours.Top = 0.1666667!
        Me.txtrMonHours.Width = 0.2916667!
        '
        'txtrTueHours
        '
        Me.txtrTueHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrTueHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrTueHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrTueHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrTueHours.DataField = "rTueHours"
        Me.txtrTueHours.Height = 0.15625!
        Me.txtrTueHours.Left = 2.9375!
        Me.txtrTueHours.Name = "txtrTueHours"
        Me.txtrTueHours.OutputFormat = resources.GetString("txtrTueHours.OutputFormat")
        Me.txtrTueHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtrTueHours.Tag = "Source=rTuesday"
        Me.txtrTueHours.Text = "rTueHours"
        Me.txtrTueHours.Top = 0.1666667!
        Me.txtrTueHours.Width = 0.2916667!
        '
        'txtrWedHours
        '
        Me.txtrWedHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrWedHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrWedHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrWedHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrWedHours.DataField = "rWedHours"
        Me.txtrWedHours.Height = 0.15625!
        Me.txtrWedHours.Left = 3.229167!
        Me.txtrWedHours.Name = "txtrWedHours"
        Me.txtrWedHours.OutputFormat = resources.GetString("txtrWedHours.OutputFormat")
        Me.txtrWedHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtrWedHours.Tag = "Source=rWednesday"
        Me.txtrWedHours.Text = "rWedHours"
        Me.txtrWedHours.Top = 0.1666667!
        Me.txtrWedHours.Width = 0.2916667!
        '
        'txtrThuHours
        '
        Me.txtrThuHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrThuHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrThuHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrThuHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrThuHours.DataField = "rThuHours"
        Me.txtrThuHours.Height = 0.15625!
        Me.txtrThuHours.Left = 3.520833!
        Me.txtrThuHours.Name = "txtrThuHours"
        Me.txtrThuHours.OutputFormat = resources.GetString("txtrThuHours.OutputFormat")
        Me.txtrThuHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtrThuHours.Tag = "Source=rThursday"
        Me.txtrThuHours.Text = "rThuHours"
        Me.txtrThuHours.Top = 0.1666667!
        Me.txtrThuHours.Width = 0.2916667!
        '
        'txtrFriHours
        '
        Me.txtrFriHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrFriHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrFriHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrFriHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrFriHours.DataField = "rFriHours"
        Me.txtrFriHours.Height = 0.15625!
        Me.txtrFriHours.Left = 3.8125!
        Me.txtrFriHours.Name = "txtrFriHours"
        Me.txtrFriHours.OutputFormat = resources.GetString("txtrFriHours.OutputFormat")
        Me.txtrFriHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtrFriHours.Tag = "Source=rFriday"
        Me.txtrFriHours.Text = "rFriHours"
        Me.txtrFriHours.Top = 0.1666667!
        Me.txtrFriHours.Width = 0.2916667!
        '
        'txtrSatHours
        '
        Me.txtrSatHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSatHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSatHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSatHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSatHours.DataField = "rSatHours"
        Me.txtrSatHours.Height = 0.15625!
        Me.txtrSatHours.Left = 4.104167!
        Me.txtrSatHours.Name = "txtrSatHours"
        Me.txtrSatHours.OutputFormat = resources.GetString("txtrSatHours.OutputFormat")
        Me.txtrSatHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtrSatHours.Tag = "Source=rSaturday"
        Me.txtrSatHours.Text = "rSatHours"
        Me.txtrSatHours.Top = 0.1666667!
        Me.txtrSatHours.Width = 0.2916667!
        '
        'txtrSunHours
        '
        Me.txtrSunHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSunHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSunHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSunHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtrSunHours.DataField = "rSunHours"
        Me.txtrSunHours.Height = 0.15625!
        Me.txtrSunHours.Left = 4.395833!
        Me.txtrSunHours.Name = "txtrSunHours"
        Me.txtrSunHours.OutputFormat = resources.GetString("txtrSunHours.OutputFormat")
        Me.txtrSunHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtrSunHours.Tag = "Source=rSunday"
        Me.txtrSunHours.Text = "rSunHours"
        Me.txtrSunHours.Top = 0.1666667!
        Me.txtrSunHours.Width = 0.3333333!
        '
        'txtvMonHours
        '
        Me.txtvMonHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvMonHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvMonHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvMonHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvMonHours.DataField = "vMonHours"
        Me.txtvMonHours.Height = 0.15625!
        Me.txtvMonHours.Left = 4.96875!
        Me.txtvMonHours.Name = "txtvMonHours"
        Me.txtvMonHours.OutputFormat = resources.GetString("txtvMonHours.OutputFormat")
        Me.txtvMonHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtvMonHours.Tag = "Source=vMonday"
        Me.txtvMonHours.Text = "vMonHours"
        Me.txtvMonHours.Top = 0.1666667!
        Me.txtvMonHours.Width = 0.2916667!
        '
        'txtvTueHours
        '
        Me.txtvTueHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvTueHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvTueHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvTueHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvTueHours.DataField = "vTueHours"
        Me.txtvTueHours.Height = 0.15625!
        Me.txtvTueHours.Left = 5.260417!
        Me.txtvTueHours.Name = "txtvTueHours"
        Me.txtvTueHours.OutputFormat = resources.GetString("txtvTueHours.OutputFormat")
        Me.txtvTueHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtvTueHours.Tag = "Source=vTuesday"
        Me.txtvTueHours.Text = "vTueHours"
        Me.txtvTueHours.Top = 0.1666667!
        Me.txtvTueHours.Width = 0.2916667!
        '
        'txtvWedHours
        '
        Me.txtvWedHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvWedHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvWedHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvWedHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvWedHours.DataField = "vWedHours"
        Me.txtvWedHours.Height = 0.15625!
        Me.txtvWedHours.Left = 5.552083!
        Me.txtvWedHours.Name = "txtvWedHours"
        Me.txtvWedHours.OutputFormat = resources.GetString("txtvWedHours.OutputFormat")
        Me.txtvWedHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtvWedHours.Tag = "Source=vWednesday"
        Me.txtvWedHours.Text = "vWedHours"
        Me.txtvWedHours.Top = 0.1666667!
        Me.txtvWedHours.Width = 0.2916667!
        '
        'txtvThuHours
        '
        Me.txtvThuHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvThuHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvThuHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvThuHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvThuHours.DataField = "vThuHours"
        Me.txtvThuHours.Height = 0.15625!
        Me.txtvThuHours.Left = 5.84375!
        Me.txtvThuHours.Name = "txtvThuHours"
        Me.txtvThuHours.OutputFormat = resources.GetString("txtvThuHours.OutputFormat")
        Me.txtvThuHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtvThuHours.Tag = "Source=vThursday"
        Me.txtvThuHours.Text = "vThuHours"
        Me.txtvThuHours.Top = 0.1666667!
        Me.txtvThuHours.Width = 0.2916667!
        '
        'txtvFriHours
        '
        Me.txtvFriHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvFriHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvFriHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvFriHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvFriHours.DataField = "vFriHours"
        Me.txtvFriHours.Height = 0.15625!
        Me.txtvFriHours.Left = 6.135417!
        Me.txtvFriHours.Name = "txtvFriHours"
        Me.txtvFriHours.OutputFormat = resources.GetString("txtvFriHours.OutputFormat")
        Me.txtvFriHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtvFriHours.Tag = "Source=vFriday"
        Me.txtvFriHours.Text = "vFriHours"
        Me.txtvFriHours.Top = 0.1666667!
        Me.txtvFriHours.Width = 0.2916667!
        '
        'txtvSatHours
        '
        Me.txtvSatHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSatHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSatHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSatHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSatHours.DataField = "vSatHours"
        Me.txtvSatHours.Height = 0.15625!
        Me.txtvSatHours.Left = 6.427083!
        Me.txtvSatHours.Name = "txtvSatHours"
        Me.txtvSatHours.OutputFormat = resources.GetString("txtvSatHours.OutputFormat")
        Me.txtvSatHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtvSatHours.Tag = "Source=vSaturday"
        Me.txtvSatHours.Text = "vSatHours"
        Me.txtvSatHours.Top = 0.1666667!
        Me.txtvSatHours.Width = 0.2916667!
        '
        'txtvSunHours
        '
        Me.txtvSunHours.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSunHours.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSunHours.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSunHours.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtvSunHours.DataField = "vSunHours"
        Me.txtvSunHours.Height = 0.15625!
        Me.txtvSunHours.Left = 6.71875!
        Me.txtvSunHours.Name = "txtvSunHours"
        Me.txtvSunHours.OutputFormat = resources.GetString("txtvSunHours.OutputFormat")
        Me.txtvSunHours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "7pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtvSunHours.Tag = "Source=vSunday"
        Me.txtvSunHours.Text = "vSunHours"
        Me.txtvSunHours.Top = 0.1666667!
        Me.txtvSunHours.Width = 0.3333333!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.3645833!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtChildName.Tag = "Source=FirstName"
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.15625!
        Me.txtChildName.Width = 2.072917!
        '
        'Label451
        '
        Me.Label451.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label451.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label451.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label451.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label451.Height = 0.1666667!
        Me.Label451.HyperLink = Nothing
        Me.Label451.Left = 4.96875!
        Me.Label451.Name = "Label451"
        Me.Label451.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label451.Tag = ""
        Me.Label451.Text = "M"
        Me.Label451.Top = 0.0!
        Me.Label451.Width = 0.2916667!
        '
        'Label452
        '
        Me.Label452.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label452.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label452.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label452.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label452.Height = 0.1666667!
        Me.Label452.HyperLink = Nothing
        Me.Label452.Left = 5.260417!
        Me.Label452.Name = "Label452"
        Me.Label452.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label452.Tag = ""
        Me.Label452.Text = "T"
        Me.Label452.Top = 0.0!
        Me.Label452.Width = 0.2916667!
        '
        'Label453
        '
        Me.Label453.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label453.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label453.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label453.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label453.Height = 0.1666667!
        Me.Label453.HyperLink = Nothing
        Me.Label453.Left = 5.552083!
        Me.Label453.Name = "Label453"
        Me.Label453.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label453.Tag = ""
        Me.Label453.Text = "W"
        Me.Label453.Top = 0.0!
        Me.Label453.Width = 0.2916667!
        '
        'Label454
        '
        Me.Label454.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label454.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label454.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label454.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label454.Height = 0.1666667!
        Me.Label454.HyperLink = Nothing
        Me.Label454.Left = 5.84375!
        Me.Label454.Name = "Label454"
        Me.Label454.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label454.Tag = ""
        Me.Label454.Text = "TH"
        Me.Label454.Top = 0.0!
        Me.Label454.Width = 0.2916667!
        '
        'Label455
        '
        Me.Label455.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label455.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label455.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label455.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label455.Height = 0.1666667!
        Me.Label455.HyperLink = Nothing
        Me.Label455.Left = 6.135417!
        Me.Label455.Name = "Label455"
        Me.Label455.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label455.Tag = ""
        Me.Label455.Text = "F"
        Me.Label455.Top = 0.0!
        Me.Label455.Width = 0.2916667!
        '
        'Label456
        '
        Me.Label456.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label456.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label456.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label456.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label456.Height = 0.1666667!
        Me.Label456.HyperLink = Nothing
        Me.Label456.Left = 6.427083!
        Me.Label456.Name = "Label456"
        Me.Label456.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label456.Tag = ""
        Me.Label456.Text = "SA"
        Me.Label456.Top = 0.0!
        Me.Label456.Width = 0.2916667!
        '
        'Label457
        '
        Me.Label457.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label457.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label457.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label457.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label457.Height = 0.1666667!
        Me.Label457.HyperLink = Nothing
        Me.Label457.Left = 6.718056!
        Me.Label457.Name = "Label457"
        Me.Label457.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label457.Tag = ""
        Me.Label457.Text = "SU"
        Me.Label457.Top = 0.0!
        Me.Label457.Width = 0.3333333!
        '
        'Label458
        '
        Me.Label458.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label458.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label458.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label458.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label458.Height = 0.1666667!
        Me.Label458.HyperLink = Nothing
        Me.Label458.Left = 4.802083!
        Me.Label458.Name = "Label458"
        Me.Label458.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label458.Tag = ""
        Me.Label458.Text = ""
        Me.Label458.Top = 0.0!
        Me.Label458.Width = 0.1666667!
        '
        'Line460
        '
        Me.Line460.Height = 0.0!
        Me.Line460.Left = 0.3645833!
        Me.Line460.LineWeight = 0.0!
        Me.Line460.Name = "Line460"
        Me.Line460.Tag = ""
        Me.Line460.Top = 0.3229167!
        Me.Line460.Width = 2.083334!
        Me.Line460.X1 = 0.3645833!
        Me.Line460.X2 = 2.447917!
        Me.Line460.Y1 = 0.3229167!
        Me.Line460.Y2 = 0.3229167!
        '
        'Label461
        '
        Me.Label461.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label461.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label461.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label461.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label461.Height = 0.15625!
        Me.Label461.HyperLink = Nothing
        Me.Label461.Left = 2.479167!
        Me.Label461.Name = "Label461"
        Me.Label461.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label461.Tag = ""
        Me.Label461.Text = "R"
        Me.Label461.Top = 0.1659722!
        Me.Label461.Width = 0.1666667!
        '
        'NineDataElementsReport_Default_ChildHours
        '
        Me.MasterReport = False
        oleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        oleDBDataSource1.SQL = "Select * from [qrptNineDataElements_Child]"
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.0521!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explici*/"
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size:" &
                    " 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Hea" &
                    "ding2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrMonHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrTueHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrWedHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrThuHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrFriHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrSatHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtrSunHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvMonHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvTueHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvWedHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvThuHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvFriHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvSatHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvSunHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label451, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label452, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label453, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label454, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label455, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label456, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label457, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label458, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label461, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label376 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label377 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtrMonHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrTueHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrWedHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrThuHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrFriHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrSatHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtrSunHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvMonHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvTueHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvWedHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvThuHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvFriHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvSatHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtvSunHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label451 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label452 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label453 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label454 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label455 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label456 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label457 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label458 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line460 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label461 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
