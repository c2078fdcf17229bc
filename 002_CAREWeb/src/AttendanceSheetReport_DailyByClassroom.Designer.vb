<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSheetReport_DailyByClassroom
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text676 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text677 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text678 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text679 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text680 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text681 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text682 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text683 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label486 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text447 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label472 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text587 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text688 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text690 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text446 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text489 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text579 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text442 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label595 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label601 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label602 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label607 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label608 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label609 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label610 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label611 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label612 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label613 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label614 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label615 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label673 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text684 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text686 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text692 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label483 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label689 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label691 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label586 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label687 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label685 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_DailyByClassroom))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text676 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text677 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text678 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text679 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text680 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text681 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text682 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text683 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label602 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text489 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label486 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text587 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text688 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text690 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text446 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text442 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label601 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label609 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label610 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label611 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label612 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label613 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label615 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label673 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text684 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text686 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text692 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label483 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label689 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label691 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label586 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label687 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label685 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text676, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text677, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text678, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text679, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text680, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text681, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text682, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text683, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text688, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text690, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label673, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text684, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text686, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text692, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label689, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label691, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label687, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label685, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.Text676, Me.Text677, Me.Text678, Me.Text679, Me.Text680, Me.Text681, Me.Text682, Me.Text683})
        Me.Detail.Height = 0.25!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.25!
        Me.txtChildName.Left = 0!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0!
        Me.txtChildName.Width = 2.083333!
        '
        'Text676
        '
        Me.Text676.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text676.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text676.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text676.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text676.Height = 0.25!
        Me.Text676.Left = 3.5!
        Me.Text676.Name = "Text676"
        Me.Text676.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Text676.Tag = ""
        Me.Text676.Text = Nothing
        Me.Text676.Top = 0!
        Me.Text676.Width = 0.4166667!
        '
        'Text677
        '
        Me.Text677.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text677.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text677.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text677.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text677.Height = 0.25!
        Me.Text677.Left = 2.083333!
        Me.Text677.Name = "Text677"
        Me.Text677.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Text677.Tag = ""
        Me.Text677.Text = Nothing
        Me.Text677.Top = 0!
        Me.Text677.Width = 1.416667!
        '
        'Text678
        '
        Me.Text678.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text678.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text678.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text678.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text678.Height = 0.25!
        Me.Text678.Left = 3.916667!
        Me.Text678.Name = "Text678"
        Me.Text678.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Text678.Tag = ""
        Me.Text678.Text = Nothing
        Me.Text678.Top = 0!
        Me.Text678.Width = 0.375!
        '
        'Text679
        '
        Me.Text679.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text679.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text679.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text679.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text679.Height = 0.25!
        Me.Text679.Left = 4.291667!
        Me.Text679.Name = "Text679"
        Me.Text679.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Text679.Tag = ""
        Me.Text679.Text = Nothing
        Me.Text679.Top = 0!
        Me.Text679.Width = 0.375!
        '
        'Text680
        '
        Me.Text680.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text680.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text680.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text680.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text680.Height = 0.25!
        Me.Text680.Left = 4.666667!
        Me.Text680.Name = "Text680"
        Me.Text680.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Text680.Tag = ""
        Me.Text680.Text = Nothing
        Me.Text680.Top = 0!
        Me.Text680.Width = 0.4166667!
        '
        'Text681
        '
        Me.Text681.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text681.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text681.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text681.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text681.Height = 0.25!
        Me.Text681.Left = 5.083333!
        Me.Text681.Name = "Text681"
        Me.Text681.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Text681.Tag = ""
        Me.Text681.Text = Nothing
        Me.Text681.Top = 0!
        Me.Text681.Width = 1.416667!
        '
        'Text682
        '
        Me.Text682.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text682.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text682.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text682.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text682.Height = 0.25!
        Me.Text682.Left = 6.5!
        Me.Text682.Name = "Text682"
        Me.Text682.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Text682.Tag = ""
        Me.Text682.Text = Nothing
        Me.Text682.Top = 0!
        Me.Text682.Width = 0.5420003!
        '
        'Text683
        '
        Me.Text683.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text683.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text683.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text683.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text683.Height = 0.25!
        Me.Text683.Left = 7.042!
        Me.Text683.Name = "Text683"
        Me.Text683.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Text683.Tag = ""
        Me.Text683.Text = Nothing
        Me.Text683.Top = 0!
        Me.Text683.Width = 0.5420003!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label602, Me.Text489, Me.Label486, Me.Text447, Me.Label472, Me.Text587, Me.Text688, Me.Text690, Me.Text446, Me.Text579, Me.Text442, Me.Label595, Me.Label601, Me.Label607, Me.Label608, Me.Label609, Me.Label610, Me.Label611, Me.Label612, Me.Label613, Me.Label614, Me.Label615, Me.Label673, Me.Text684, Me.Text686, Me.Text692, Me.Label689, Me.Label691, Me.Label586, Me.Label687, Me.Label685, Me.Label483})
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 1.958333!
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        '
        'Label602
        '
        Me.Label602.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label602.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label602.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label602.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label602.Height = 0.25!
        Me.Label602.HyperLink = Nothing
        Me.Label602.Left = 7.042!
        Me.Label602.Name = "Label602"
        Me.Label602.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label602.Tag = ""
        Me.Label602.Text = "OFFICE" & vbCrLf & "USE"
        Me.Label602.Top = 1.458!
        Me.Label602.Width = 0.5420003!
        '
        'Text489
        '
        Me.Text489.DataField = "Phone"
        Me.Text489.Height = 0.1666667!
        Me.Text489.Left = 6.0!
        Me.Text489.Name = "Text489"
        Me.Text489.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text489.Tag = ""
        Me.Text489.Text = "Phone"
        Me.Text489.Top = 0.75!
        Me.Text489.Width = 0.7916667!
        '
        'Label486
        '
        Me.Label486.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label486.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label486.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label486.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label486.Height = 0.375!
        Me.Label486.HyperLink = Nothing
        Me.Label486.Left = 5.541667!
        Me.Label486.Name = "Label486"
        Me.Label486.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label486.Tag = ""
        Me.Label486.Text = "Phone:"
        Me.Label486.Top = 0.75!
        Me.Label486.Width = 1.291667!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.3333333!
        Me.Text447.Left = 0.5833333!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text447.Tag = ""
        Me.Text447.Text = "ProviderName"
        Me.Text447.Top = 0.75!
        Me.Text447.Width = 1.708333!
        '
        'Label472
        '
        Me.Label472.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label472.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label472.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label472.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label472.Height = 0.375!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 0!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Provider:"
        Me.Label472.Top = 0.75!
        Me.Label472.Width = 2.333333!
        '
        'Text587
        '
        Me.Text587.DataField = "ProviderID"
        Me.Text587.Height = 0.1666667!
        Me.Text587.Left = 7.083333!
        Me.Text587.Name = "Text587"
        Me.Text587.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text587.Tag = ""
        Me.Text587.Text = "ProviderID"
        Me.Text587.Top = 0.75!
        Me.Text587.Width = 0.375!
        '
        'Text688
        '
        Me.Text688.DataField = "MaximumEnrollment"
        Me.Text688.Height = 0.1666667!
        Me.Text688.Left = 6.0!
        Me.Text688.Name = "Text688"
        Me.Text688.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text688.Tag = ""
        Me.Text688.Text = "MaximumEnrollment"
        Me.Text688.Top = 1.125!
        Me.Text688.Width = 0.4166667!
        '
        'Text690
        '
        Me.Text690.DataField = "CurrentEnrollment"
        Me.Text690.Height = 0.1666667!
        Me.Text690.Left = 7.041667!
        Me.Text690.Name = "Text690"
        Me.Text690.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text690.Tag = ""
        Me.Text690.Text = "CurrentEnrollment"
        Me.Text690.Top = 1.125!
        Me.Text690.Width = 0.4166667!
        '
        'Text446
        '
        Me.Text446.DataField = "ProviderAddress"
        Me.Text446.Height = 0.1666667!
        Me.Text446.Left = 2.875!
        Me.Text446.Name = "Text446"
        Me.Text446.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text446.Tag = ""
        Me.Text446.Text = "ProviderAddress"
        Me.Text446.Top = 0.75!
        Me.Text446.Width = 2.625!
        '
        'Text579
        '
        Me.Text579.DataField = "AgencyName"
        Me.Text579.Height = 0.2916667!
        Me.Text579.Left = 0!
        Me.Text579.Name = "Text579"
        Me.Text579.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; text-align: center"
        Me.Text579.Tag = ""
        Me.Text579.Text = "AgencyName"
        Me.Text579.Top = 0!
        Me.Text579.Width = 7.5!
        '
        'Text442
        '
        Me.Text442.DataField = "AttendanceSheetDate"
        Me.Text442.Height = 0.25!
        Me.Text442.Left = 0!
        Me.Text442.Name = "Text442"
        Me.Text442.OutputFormat = resources.GetString("Text442.OutputFormat")
        Me.Text442.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; text-align: center"
        Me.Text442.Tag = ""
        Me.Text442.Text = "AttendanceSheetDate"
        Me.Text442.Top = 0.2916667!
        Me.Text442.Width = 7.5!
        '
        'Label595
        '
        Me.Label595.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label595.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label595.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label595.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label595.Height = 0.25!
        Me.Label595.HyperLink = Nothing
        Me.Label595.Left = 2.083333!
        Me.Label595.Name = "Label595"
        Me.Label595.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label595.Tag = ""
        Me.Label595.Text = "TIME IN/OUT"
        Me.Label595.Top = 1.458333!
        Me.Label595.Width = 3.0!
        '
        'Label601
        '
        Me.Label601.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label601.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label601.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label601.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label601.Height = 0.25!
        Me.Label601.HyperLink = Nothing
        Me.Label601.Left = 5.083333!
        Me.Label601.Name = "Label601"
        Me.Label601.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label601.Tag = ""
        Me.Label601.Text = "ABSENCE"
        Me.Label601.Top = 1.458333!
        Me.Label601.Width = 1.958667!
        '
        'Label607
        '
        Me.Label607.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label607.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label607.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label607.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label607.Height = 0.25!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 0!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label607.Tag = ""
        Me.Label607.Text = vbCrLf & "CHILD NAME"
        Me.Label607.Top = 1.708333!
        Me.Label607.Width = 2.083333!
        '
        'Label608
        '
        Me.Label608.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label608.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label608.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label608.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label608.Height = 0.25!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 3.5!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label608.Tag = ""
        Me.Label608.Text = "TIME" & vbCrLf & "IN"
        Me.Label608.Top = 1.708333!
        Me.Label608.Width = 0.4166667!
        '
        'Label609
        '
        Me.Label609.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label609.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label609.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label609.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label609.Height = 0.25!
        Me.Label609.HyperLink = Nothing
        Me.Label609.Left = 2.083333!
        Me.Label609.Name = "Label609"
        Me.Label609.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label609.Tag = ""
        Me.Label609.Text = "PARENT'S" & vbCrLf & "SIGNATURE"
        Me.Label609.Top = 1.708333!
        Me.Label609.Width = 1.416667!
        '
        'Label610
        '
        Me.Label610.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label610.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label610.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label610.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label610.Height = 0.25!
        Me.Label610.HyperLink = Nothing
        Me.Label610.Left = 4.666667!
        Me.Label610.Name = "Label610"
        Me.Label610.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label610.Tag = ""
        Me.Label610.Text = "TIME" & vbCrLf & "OUT"
        Me.Label610.Top = 1.708333!
        Me.Label610.Width = 0.4166667!
        '
        'Label611
        '
        Me.Label611.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label611.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label611.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label611.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label611.Height = 0.25!
        Me.Label611.HyperLink = Nothing
        Me.Label611.Left = 5.083333!
        Me.Label611.Name = "Label611"
        Me.Label611.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label611.Tag = ""
        Me.Label611.Text = "PARENT'S" & vbCrLf & "SIGNATURE"
        Me.Label611.Top = 1.708333!
        Me.Label611.Width = 1.416667!
        '
        'Label612
        '
        Me.Label612.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label612.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label612.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label612.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label612.Height = 0.25!
        Me.Label612.HyperLink = Nothing
        Me.Label612.Left = 6.5!
        Me.Label612.Name = "Label612"
        Me.Label612.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label612.Tag = ""
        Me.Label612.Text = "ABSENCE" & vbCrLf & "REASON"
        Me.Label612.Top = 1.708333!
        Me.Label612.Width = 0.5420003!
        '
        'Label613
        '
        Me.Label613.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label613.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label613.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label613.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label613.Height = 0.25!
        Me.Label613.HyperLink = Nothing
        Me.Label613.Left = 7.042!
        Me.Label613.Name = "Label613"
        Me.Label613.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label613.Tag = ""
        Me.Label613.Text = "TOTAL" & vbCrLf & "HOURS"
        Me.Label613.Top = 1.708!
        Me.Label613.Width = 0.5420003!
        '
        'Label614
        '
        Me.Label614.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label614.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label614.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label614.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label614.Height = 0.25!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 3.916667!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label614.Tag = ""
        Me.Label614.Text = "TIME" & vbCrLf & "OUT"
        Me.Label614.Top = 1.708333!
        Me.Label614.Width = 0.375!
        '
        'Label615
        '
        Me.Label615.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label615.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label615.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label615.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label615.Height = 0.25!
        Me.Label615.HyperLink = Nothing
        Me.Label615.Left = 4.291667!
        Me.Label615.Name = "Label615"
        Me.Label615.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label615.Tag = ""
        Me.Label615.Text = "TIME" & vbCrLf & "IN"
        Me.Label615.Top = 1.708333!
        Me.Label615.Width = 0.375!
        '
        'Label673
        '
        Me.Label673.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label673.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label673.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label673.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label673.Height = 0.25!
        Me.Label673.HyperLink = Nothing
        Me.Label673.Left = 0!
        Me.Label673.Name = "Label673"
        Me.Label673.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label673.Tag = ""
        Me.Label673.Text = ""
        Me.Label673.Top = 1.458333!
        Me.Label673.Width = 2.083333!
        '
        'Text684
        '
        Me.Text684.DataField = "ClassName"
        Me.Text684.Height = 0.1666667!
        Me.Text684.Left = 0.7083333!
        Me.Text684.Name = "Text684"
        Me.Text684.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text684.Tag = ""
        Me.Text684.Text = "ClassName"
        Me.Text684.Top = 1.125!
        Me.Text684.Width = 1.583333!
        '
        'Text686
        '
        Me.Text686.DataField = "TeacherName"
        Me.Text686.Height = 0.1666667!
        Me.Text686.Left = 2.875!
        Me.Text686.Name = "Text686"
        Me.Text686.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text686.Tag = ""
        Me.Text686.Text = "TeacherName"
        Me.Text686.Top = 1.125!
        Me.Text686.Width = 2.0!
        '
        'Text692
        '
        Me.Text692.DataField = "CityStateZipFormatted"
        Me.Text692.Height = 0.1666667!
        Me.Text692.Left = 2.875!
        Me.Text692.Name = "Text692"
        Me.Text692.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text692.Tag = ""
        Me.Text692.Text = "ProviderCityZip"
        Me.Text692.Top = 0.9166667!
        Me.Text692.Width = 2.625!
        '
        'Label483
        '
        Me.Label483.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label483.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label483.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label483.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label483.Height = 0.375!
        Me.Label483.HyperLink = Nothing
        Me.Label483.Left = 2.333333!
        Me.Label483.Name = "Label483"
        Me.Label483.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label483.Tag = ""
        Me.Label483.Text = "Address:"
        Me.Label483.Top = 0.75!
        Me.Label483.Width = 3.208333!
        '
        'Label689
        '
        Me.Label689.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label689.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label689.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label689.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label689.Height = 0.2083333!
        Me.Label689.HyperLink = Nothing
        Me.Label689.Left = 4.916667!
        Me.Label689.Name = "Label689"
        Me.Label689.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label689.Tag = ""
        Me.Label689.Text = "Enrollment - Max:"
        Me.Label689.Top = 1.125!
        Me.Label689.Width = 1.541667!
        '
        'Label691
        '
        Me.Label691.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label691.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label691.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label691.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label691.Height = 0.2083333!
        Me.Label691.HyperLink = Nothing
        Me.Label691.Left = 6.458333!
        Me.Label691.Name = "Label691"
        Me.Label691.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label691.Tag = ""
        Me.Label691.Text = "Current:"
        Me.Label691.Top = 1.125!
        Me.Label691.Width = 1.125668!
        '
        'Label586
        '
        Me.Label586.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label586.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label586.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label586.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label586.Height = 0.375!
        Me.Label586.HyperLink = Nothing
        Me.Label586.Left = 6.833333!
        Me.Label586.Name = "Label586"
        Me.Label586.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label586.Tag = ""
        Me.Label586.Text = "ID:"
        Me.Label586.Top = 0.75!
        Me.Label586.Width = 0.7506678!
        '
        'Label687
        '
        Me.Label687.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label687.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label687.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label687.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label687.Height = 0.2083333!
        Me.Label687.HyperLink = Nothing
        Me.Label687.Left = 2.333333!
        Me.Label687.Name = "Label687"
        Me.Label687.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label687.Tag = ""
        Me.Label687.Text = "Teacher:"
        Me.Label687.Top = 1.125!
        Me.Label687.Width = 2.583333!
        '
        'Label685
        '
        Me.Label685.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label685.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label685.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label685.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label685.Height = 0.2083333!
        Me.Label685.HyperLink = Nothing
        Me.Label685.Left = 0!
        Me.Label685.Name = "Label685"
        Me.Label685.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label685.Tag = ""
        Me.Label685.Text = "Classroom:"
        Me.Label685.Top = 1.125!
        Me.Label685.Width = 2.333333!
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.Height = 0!
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        Me.ClassroomIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'ClassNameHeader
        '
        Me.ClassNameHeader.DataField = "ClassName"
        Me.ClassNameHeader.Height = 0!
        Me.ClassNameHeader.Name = "ClassNameHeader"
        '
        'ClassNameFooter
        '
        Me.ClassNameFooter.Height = 0!
        Me.ClassNameFooter.Name = "ClassNameFooter"
        '
        'AttendanceSheetReport_DailyByClassroom
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_DailyByClassroom]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.604167!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ClassNameHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ClassNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text676, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text677, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text678, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text679, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text680, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text681, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text682, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text683, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text688, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text690, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label612, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label673, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text684, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text686, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text692, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label689, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label691, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label687, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label685, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
