<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RosterByStatusReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RosterByStatusReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFullFeeRateRegular = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label95 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text106 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text101 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFullFeeRateVacation = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.cmbDivision = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text109 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text111 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label112 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text113 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text115 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label116 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text117 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PrivateFamilyHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSpecialist = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFullTimeRate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrivateFamily = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFullFeeRate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PrivateFamilyFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullFeeRateRegular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullFeeRateVacation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDivision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFullTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrivateFamily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFullFeeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFullTimeFee, Me.txtFullFeeRateRegular, Me.txtPartTimeFee, Me.Label93, Me.Label95, Me.Text106, Me.Label83, Me.Label88, Me.Label84, Me.Label86, Me.Label89, Me.Label90, Me.Label91, Me.Label92, Me.Label85, Me.Label94, Me.Label96, Me.Text101, Me.txtFullFeeRateVacation, Me.Line18})
        Me.Detail.Height = 0.1875!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.DataField = "FullTimeFee"
        Me.txtFullTimeFee.Height = 0.1875!
        Me.txtFullTimeFee.Left = 3.020833!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = resources.GetString("txtFullTimeFee.OutputFormat")
        Me.txtFullTimeFee.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtFullTimeFee.Tag = "DetachedLabel"
        Me.txtFullTimeFee.Text = "FullTimeFee"
        Me.txtFullTimeFee.Top = 0.0!
        Me.txtFullTimeFee.Width = 0.4375!
        '
        'txtFullFeeRateRegular
        '
        Me.txtFullFeeRateRegular.CanGrow = False
        Me.txtFullFeeRateRegular.DataField = "FullFeeRateRegular"
        Me.txtFullFeeRateRegular.Height = 0.1875!
        Me.txtFullFeeRateRegular.Left = 3.020833!
        Me.txtFullFeeRateRegular.Name = "txtFullFeeRateRegular"
        Me.txtFullFeeRateRegular.OutputFormat = resources.GetString("txtFullFeeRateRegular.OutputFormat")
        Me.txtFullFeeRateRegular.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: center"
        Me.txtFullFeeRateRegular.Tag = "DetachedLabel"
        Me.txtFullFeeRateRegular.Text = "FullFeeRateRegular"
        Me.txtFullFeeRateRegular.Top = 0.0!
        Me.txtFullFeeRateRegular.Visible = False
        Me.txtFullFeeRateRegular.Width = 0.4375!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.DataField = "PartTimeFee"
        Me.txtPartTimeFee.Height = 0.1875!
        Me.txtPartTimeFee.Left = 3.510417!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = resources.GetString("txtPartTimeFee.OutputFormat")
        Me.txtPartTimeFee.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtPartTimeFee.Tag = "DetachedLabel"
        Me.txtPartTimeFee.Text = "PartTimeFee"
        Me.txtPartTimeFee.Top = 0.0!
        Me.txtPartTimeFee.Width = 0.4375!
        '
        'Label93
        '
        Me.Label93.CanGrow = False
        Me.Label93.DataField = "FoodProgramEligibilityStatus"
        Me.Label93.Height = 0.1875!
        Me.Label93.Left = 6.510417!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: center"
        Me.Label93.Tag = "DetachedLabel"
        Me.Label93.Text = "FoodProgramEligibilityStatus"
        Me.Label93.Top = 0.0!
        Me.Label93.Width = 0.6666667!
        '
        'Label95
        '
        Me.Label95.CanGrow = False
        Me.Label95.DataField = "StartDate"
        Me.Label95.Height = 0.1875!
        Me.Label95.Left = 7.166667!
        Me.Label95.Name = "Label95"
        Me.Label95.OutputFormat = resources.GetString("Label95.OutputFormat")
        Me.Label95.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: center"
        Me.Label95.Tag = "DetachedLabel"
        Me.Label95.Text = "StartDate"
        Me.Label95.Top = 0.0!
        Me.Label95.Width = 0.5!
        '
        'Text106
        '
        Me.Text106.CanGrow = False
        Me.Text106.DataField = "StopDate"
        Me.Text106.Height = 0.1875!
        Me.Text106.Left = 7.666667!
        Me.Text106.Name = "Text106"
        Me.Text106.OutputFormat = resources.GetString("Text106.OutputFormat")
        Me.Text106.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: center"
        Me.Text106.Tag = "DetachedLabel"
        Me.Text106.Text = "StopDate"
        Me.Text106.Top = 0.0!
        Me.Text106.Width = 0.5!
        '
        'Label83
        '
        Me.Label83.CanGrow = False
        Me.Label83.DataField = "ChildName"
        Me.Label83.Height = 0.1875!
        Me.Label83.Left = 0.0!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Label83.Tag = "DetachedLabel"
        Me.Label83.Text = "=fixname([FirstName],[LastName],2)"
        Me.Label83.Top = 0.0!
        Me.Label83.Width = 1.083333!
        '
        'Label88
        '
        Me.Label88.CanGrow = False
        Me.Label88.DataField = "ChildID"
        Me.Label88.Height = 0.1875!
        Me.Label88.Left = 1.083333!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: center"
        Me.Label88.Tag = "DetachedLabel"
        Me.Label88.Text = "ChildID"
        Me.Label88.Top = 0.0!
        Me.Label88.Width = 0.4583333!
        '
        'Label84
        '
        Me.Label84.CanGrow = False
        Me.Label84.DataField = "BirthDate"
        Me.Label84.Height = 0.1875!
        Me.Label84.Left = 1.541667!
        Me.Label84.Name = "Label84"
        Me.Label84.OutputFormat = resources.GetString("Label84.OutputFormat")
        Me.Label84.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: center"
        Me.Label84.Tag = "DetachedLabel"
        Me.Label84.Text = "BirthDate"
        Me.Label84.Top = 0.0!
        Me.Label84.Width = 0.5!
        '
        'Label86
        '
        Me.Label86.CanGrow = False
        Me.Label86.DataField = "SSN"
        Me.Label86.Height = 0.1875!
        Me.Label86.Left = 2.0625!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label86.Tag = "DetachedLabel"
        Me.Label86.Text = "=FormatField([SSN],""SSN"")"
        Me.Label86.Top = 0.0!
        Me.Label86.Width = 0.625!
        '
        'Label89
        '
        Me.Label89.CanGrow = False
        Me.Label89.DataField = "FamilyID"
        Me.Label89.Height = 0.1875!
        Me.Label89.Left = 4.052083!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Label89.Tag = "DetachedLabel"
        Me.Label89.Text = "FamilyID"
        Me.Label89.Top = 0.0!
        Me.Label89.Width = 0.4583333!
        '
        'Label90
        '
        Me.Label90.CanGrow = False
        Me.Label90.DataField = "FamilyName"
        Me.Label90.Height = 0.1875!
        Me.Label90.Left = 4.5!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.Label90.Tag = "DetachedLabel"
        Me.Label90.Text = "=fixname([PrimaryFirstName],[PrimaryLastName])"
        Me.Label90.Top = 0.0!
        Me.Label90.Width = 1.010417!
        '
        'Label91
        '
        Me.Label91.DataField = "NeedStatusCodes"
        Me.Label91.Height = 0.1875!
        Me.Label91.Left = 5.53125!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Label91.Tag = "DetachedLabel"
        Me.Label91.Text = "NeedStatusCodes"
        Me.Label91.Top = 0.0!
        Me.Label91.Width = 0.4166667!
        '
        'Label92
        '
        Me.Label92.DataField = "EligibilityCodes"
        Me.Label92.Height = 0.1875!
        Me.Label92.Left = 5.96875!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Label92.Tag = "DetachedLabel"
        Me.Label92.Text = "EligibilityCodes"
        Me.Label92.Top = 0.0!
        Me.Label92.Width = 0.5416667!
        '
        'Label85
        '
        Me.Label85.CanGrow = False
        Me.Label85.DataField = "HoursRegular"
        Me.Label85.Height = 0.1875!
        Me.Label85.Left = 8.208333!
        Me.Label85.Name = "Label85"
        Me.Label85.OutputFormat = resources.GetString("Label85.OutputFormat")
        Me.Label85.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: center"
        Me.Label85.Tag = "DetachedLabel"
        Me.Label85.Text = "HoursRegular"
        Me.Label85.Top = 0.0!
        Me.Label85.Width = 0.4586678!
        '
        'Label94
        '
        Me.Label94.CanGrow = False
        Me.Label94.DataField = "HoursVacation"
        Me.Label94.Height = 0.1875!
        Me.Label94.Left = 8.708333!
        Me.Label94.Name = "Label94"
        Me.Label94.OutputFormat = resources.GetString("Label94.OutputFormat")
        Me.Label94.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: center"
        Me.Label94.Tag = "DetachedLabel"
        Me.Label94.Text = "HoursVacation"
        Me.Label94.Top = 0.0!
        Me.Label94.Width = 0.4996675!
        '
        'Label96
        '
        Me.Label96.DataField = "MissingData"
        Me.Label96.Height = 0.1875!
        Me.Label96.Left = 9.208!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.Label96.Tag = "DetachedLabel"
        Me.Label96.Text = "MissingData"
        Me.Label96.Top = 0.0!
        Me.Label96.Width = 1.213528!
        '
        'Text101
        '
        Me.Text101.CanGrow = False
        Me.Text101.DataField = "SSNConsent"
        Me.Text101.Height = 0.1875!
        Me.Text101.Left = 2.75!
        Me.Text101.Name = "Text101"
        Me.Text101.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: center"
        Me.Text101.Tag = "DetachedLabel"
        Me.Text101.Text = "SSNConsent"
        Me.Text101.Top = 0.0!
        Me.Text101.Width = 0.25!
        '
        'txtFullFeeRateVacation
        '
        Me.txtFullFeeRateVacation.CanGrow = False
        Me.txtFullFeeRateVacation.DataField = "FullFeeRateVacation"
        Me.txtFullFeeRateVacation.Height = 0.1875!
        Me.txtFullFeeRateVacation.Left = 3.520833!
        Me.txtFullFeeRateVacation.Name = "txtFullFeeRateVacation"
        Me.txtFullFeeRateVacation.OutputFormat = resources.GetString("txtFullFeeRateVacation.OutputFormat")
        Me.txtFullFeeRateVacation.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: center"
        Me.txtFullFeeRateVacation.Tag = "DetachedLabel"
        Me.txtFullFeeRateVacation.Text = "FullFeeRateVacation"
        Me.txtFullFeeRateVacation.Top = 0.0!
        Me.txtFullFeeRateVacation.Visible = False
        Me.txtFullFeeRateVacation.Width = 0.4375!
        '
        'Line18
        '
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 0.0!
        Me.Line18.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0.0!
        Me.Line18.Width = 10.45833!
        Me.Line18.X1 = 0.0!
        Me.Line18.X2 = 10.45833!
        Me.Line18.Y1 = 0.0!
        Me.Line18.Y2 = 0.0!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.375!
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
        Me.Line32.Width = 10.42708!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 10.42708!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 0.0!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20})
        Me.ReportHeader.Height = 0.5416667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size: " &
    "24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Roster by Status Report"
        Me.lblTitle.Top = 0.0!
        Me.lblTitle.Width = 10.45833!
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 0.0!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.4583333!
        Me.Line19.Width = 10.45833!
        Me.Line19.X1 = 0.0!
        Me.Line19.X2 = 10.45833!
        Me.Line19.Y1 = 0.4583333!
        Me.Line19.Y2 = 0.4583333!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.0!
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.5!
        Me.Line20.Width = 10.45833!
        Me.Line20.X1 = 0.0!
        Me.Line20.X2 = 10.45833!
        Me.Line20.Y1 = 0.5!
        Me.Line20.Y2 = 0.5!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.BackColor = System.Drawing.Color.White
        Me.CriteriaHeader.CanGrow = False
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.txtChildID, Me.Label108, Me.cmbDivision, Me.Label73, Me.Text109, Me.Label110, Me.Text111, Me.Label112, Me.Text113, Me.Label114, Me.Text115, Me.Label116, Me.Text117, Me.Label118})
        Me.CriteriaHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.CriteriaHeader.Height = 0.8333333!
        Me.CriteriaHeader.Name = "CriteriaHeader"
        Me.CriteriaHeader.Visible = False
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.08333334!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-we" &
    "ight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Report Criteria"
        Me.Label1.Top = 0.0625!
        Me.Label1.Width = 1.125!
        '
        'txtChildID
        '
        Me.txtChildID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 3.583333!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: left"
        Me.txtChildID.Tag = "SourceCriteria=ChildID;DataType=19"
        Me.txtChildID.Text = "=[Forms]![frptStatus]![txtFamilyName]"
        Me.txtChildID.Top = 0.3541667!
        Me.txtChildID.Width = 1.457639!
        '
        'Label108
        '
        Me.Label108.Height = 0.1666667!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 2.583333!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: bold; text-align: left"
        Me.Label108.Tag = ""
        Me.Label108.Text = "Child Name:"
        Me.Label108.Top = 0.3541667!
        Me.Label108.Width = 0.9583333!
        '
        'cmbDivision
        '
        Me.cmbDivision.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbDivision.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbDivision.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbDivision.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbDivision.Height = 0.1666667!
        Me.cmbDivision.Left = 1.083333!
        Me.cmbDivision.Name = "cmbDivision"
        Me.cmbDivision.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: left"
        Me.cmbDivision.Tag = "SourceCriteria=DivisionID;DataType=19"
        Me.cmbDivision.Text = "=[Forms]![frptStatus]![cmbDivision].[Column](1)"
        Me.cmbDivision.Top = 0.3541667!
        Me.cmbDivision.Width = 1.458333!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.08333334!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: bold; text-align: left"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Division:"
        Me.Label73.Top = 0.3541667!
        Me.Label73.Width = 0.9583333!
        '
        'Text109
        '
        Me.Text109.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text109.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text109.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text109.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text109.Height = 0.1666667!
        Me.Text109.Left = 6.083333!
        Me.Text109.Name = "Text109"
        Me.Text109.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: left"
        Me.Text109.Tag = "SourceCriteria=ChildID;DataType=19"
        Me.Text109.Text = "=[Forms]![frptStatus]![cmbStatusID].[Column](2)"
        Me.Text109.Top = 0.3541667!
        Me.Text109.Width = 1.457639!
        '
        'Label110
        '
        Me.Label110.Height = 0.1666667!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 5.083333!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: bold; text-align: left"
        Me.Label110.Tag = ""
        Me.Label110.Text = "Status:"
        Me.Label110.Top = 0.3541667!
        Me.Label110.Width = 0.9583333!
        '
        'Text111
        '
        Me.Text111.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text111.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text111.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text111.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text111.Height = 0.1666667!
        Me.Text111.Left = 8.583333!
        Me.Text111.Name = "Text111"
        Me.Text111.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: left"
        Me.Text111.Tag = "SourceCriteria=ChildID;DataType=19"
        Me.Text111.Text = "=[Forms]![frptStatus]![txtSpecialistName]"
        Me.Text111.Top = 0.3541667!
        Me.Text111.Width = 1.457639!
        '
        'Label112
        '
        Me.Label112.Height = 0.1666667!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 7.583333!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: bold; text-align: left"
        Me.Label112.Tag = ""
        Me.Label112.Text = "Specialist:"
        Me.Label112.Top = 0.3541667!
        Me.Label112.Width = 0.9583333!
        '
        'Text113
        '
        Me.Text113.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text113.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text113.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text113.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text113.Height = 0.1666667!
        Me.Text113.Left = 1.083333!
        Me.Text113.Name = "Text113"
        Me.Text113.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: left"
        Me.Text113.Tag = "SourceCriteria=ChildID;DataType=19"
        Me.Text113.Text = "=[Forms]![frptStatus]![cmbRedFlagEntries].[Column](1)"
        Me.Text113.Top = 0.5833333!
        Me.Text113.Width = 1.457639!
        '
        'Label114
        '
        Me.Label114.Height = 0.1666667!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 0.08333334!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: bold; text-align: left"
        Me.Label114.Tag = ""
        Me.Label114.Text = "Red Flag:"
        Me.Label114.Top = 0.5833333!
        Me.Label114.Width = 0.9583333!
        '
        'Text115
        '
        Me.Text115.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text115.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text115.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text115.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text115.Height = 0.1666667!
        Me.Text115.Left = 3.583333!
        Me.Text115.Name = "Text115"
        Me.Text115.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: left"
        Me.Text115.Tag = "SourceCriteria=ChildID;DataType=19"
        Me.Text115.Text = "=[Forms]![frptStatus]![txtStartDate]"
        Me.Text115.Top = 0.5833333!
        Me.Text115.Width = 1.457639!
        '
        'Label116
        '
        Me.Label116.Height = 0.1666667!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 2.583333!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: bold; text-align: left"
        Me.Label116.Tag = ""
        Me.Label116.Text = "Start Date:"
        Me.Label116.Top = 0.5833333!
        Me.Label116.Width = 0.9583333!
        '
        'Text117
        '
        Me.Text117.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text117.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text117.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text117.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text117.Height = 0.1666667!
        Me.Text117.Left = 6.083333!
        Me.Text117.Name = "Text117"
        Me.Text117.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: left"
        Me.Text117.Tag = "SourceCriteria=ChildID;DataType=19"
        Me.Text117.Text = "=[Forms]![frptStatus]![txtStopDate]"
        Me.Text117.Top = 0.5833333!
        Me.Text117.Width = 1.457639!
        '
        'Label118
        '
        Me.Label118.Height = 0.1666667!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 5.083333!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: bold; text-align: left"
        Me.Label118.Tag = ""
        Me.Label118.Text = "Stop Date:"
        Me.Label118.Top = 0.5833333!
        Me.Label118.Width = 0.9583333!
        '
        'CriteriaFooter
        '
        Me.CriteriaFooter.Height = 0.0!
        Me.CriteriaFooter.Name = "CriteriaFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.5!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "ProviderName"
        Me.TextBox2.Height = 0.375!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "4pt; font-style: italic; font-weight: bold; text-align: center"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Provider Name"
        Me.TextBox2.Top = 0.0417!
        Me.TextBox2.Width = 10.4583!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.Visible = False
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.CanGrow = False
        Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1})
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 0.5!
        Me.ClassroomIDHeader.KeepTogether = True
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "ClassName"
        Me.TextBox1.Height = 0.375!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "4pt; font-style: italic; font-weight: bold; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ClassName"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 10.4583!
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.Height = 0.0!
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        '
        'PrivateFamilyHeader
        '
        Me.PrivateFamilyHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.lblSpecialist, Me.Label36, Me.Label56, Me.Label62, Me.Label44, Me.Label64, Me.Label49, Me.Label65, Me.Label47, Me.Label66, Me.Label67, Me.Label68, Me.Label98, Me.lblPartTimeRate, Me.lblFullTimeRate, Me.Label105, Me.txtPrivateFamily, Me.lblFullFeeRate})
        Me.PrivateFamilyHeader.DataField = "PrivateFamily"
        Me.PrivateFamilyHeader.Height = 0.2917!
        Me.PrivateFamilyHeader.Name = "PrivateFamilyHeader"
        '
        'Label3
        '
        Me.Label3.Height = 0.2916667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "                                      Child Name"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 1.083333!
        '
        'lblSpecialist
        '
        Me.lblSpecialist.Height = 0.2916667!
        Me.lblSpecialist.HyperLink = Nothing
        Me.lblSpecialist.Left = 1.604167!
        Me.lblSpecialist.Name = "lblSpecialist"
        Me.lblSpecialist.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.lblSpecialist.Tag = "DetachedLabel"
        Me.lblSpecialist.Text = "Birth Date"
        Me.lblSpecialist.Top = 0.0!
        Me.lblSpecialist.Width = 0.4166667!
        '
        'Label36
        '
        Me.Label36.Height = 0.2916667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 8.125!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label36.Tag = "DetachedLabel"
        Me.Label36.Text = "    Reg.    Hours"
        Me.Label36.Top = 0.0!
        Me.Label36.Width = 0.5416667!
        '
        'Label56
        '
        Me.Label56.Height = 0.2916667!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 2.041667!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label56.Tag = "DetachedLabel"
        Me.Label56.Text = "                 SSN"
        Me.Label56.Top = 0.0!
        Me.Label56.Width = 0.5833333!
        '
        'Label62
        '
        Me.Label62.Height = 0.2916667!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 1.083333!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label62.Tag = "DetachedLabel"
        Me.Label62.Text = "          Child ID"
        Me.Label62.Top = 0.0!
        Me.Label62.Width = 0.5416667!
        '
        'Label44
        '
        Me.Label44.Height = 0.2916667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.958333!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label44.Tag = "DetachedLabel"
        Me.Label44.Text = "                Fam. ID"
        Me.Label44.Top = 0.0!
        Me.Label44.Width = 0.5833333!
        '
        'Label64
        '
        Me.Label64.Height = 0.2916667!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 4.510417!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label64.Tag = "DetachedLabel"
        Me.Label64.Text = "                                Family Name"
        Me.Label64.Top = 0.0!
        Me.Label64.Width = 0.9270833!
        '
        'Label49
        '
        Me.Label49.Height = 0.2916667!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 5.375!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label49.Tag = "DetachedLabel"
        Me.Label49.Text = "Need Status"
        Me.Label49.Top = 0.0!
        Me.Label49.Width = 0.4583333!
        '
        'Label65
        '
        Me.Label65.Height = 0.2916667!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 5.875!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label65.Tag = "DetachedLabel"
        Me.Label65.Text = "                    Eligibility"
        Me.Label65.Top = 0.0!
        Me.Label65.Width = 0.6666667!
        '
        'Label47
        '
        Me.Label47.Height = 0.2916667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 6.5!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label47.Tag = "DetachedLabel"
        Me.Label47.Text = "  Food Program"
        Me.Label47.Top = 0.0!
        Me.Label47.Width = 0.625!
        '
        'Label66
        '
        Me.Label66.Height = 0.2916667!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 8.666667!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label66.Tag = "DetachedLabel"
        Me.Label66.Text = " Vac. Hours"
        Me.Label66.Top = 0.0!
        Me.Label66.Width = 0.5416667!
        '
        'Label67
        '
        Me.Label67.Height = 0.2916667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 7.166667!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label67.Tag = "DetachedLabel"
        Me.Label67.Text = "Sched.      Start"
        Me.Label67.Top = 0.0!
        Me.Label67.Width = 0.5!
        '
        'Label68
        '
        Me.Label68.Height = 0.2916667!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 9.208333!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label68.Tag = "DetachedLabel"
        Me.Label68.Text = "                                     Missing Data"
        Me.Label68.Top = 0.0!
        Me.Label68.Width = 1.208333!
        '
        'Label98
        '
        Me.Label98.Height = 0.2916667!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 2.625!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label98.Tag = "DetachedLabel"
        Me.Label98.Text = "                 Consent"
        Me.Label98.Top = 0.0!
        Me.Label98.Width = 0.5416667!
        '
        'lblPartTimeRate
        '
        Me.lblPartTimeRate.Height = 0.2916667!
        Me.lblPartTimeRate.HyperLink = Nothing
        Me.lblPartTimeRate.Left = 3.5!
        Me.lblPartTimeRate.Name = "lblPartTimeRate"
        Me.lblPartTimeRate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.lblPartTimeRate.Tag = "DetachedLabel"
        Me.lblPartTimeRate.Text = "  PT." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fee"
        Me.lblPartTimeRate.Top = 0.0!
        Me.lblPartTimeRate.Width = 0.3333333!
        '
        'lblFullTimeRate
        '
        Me.lblFullTimeRate.Height = 0.2916667!
        Me.lblFullTimeRate.HyperLink = Nothing
        Me.lblFullTimeRate.Left = 3.145833!
        Me.lblFullTimeRate.Name = "lblFullTimeRate"
        Me.lblFullTimeRate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.lblFullTimeRate.Tag = "DetachedLabel"
        Me.lblFullTimeRate.Text = "  FT. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fee"
        Me.lblFullTimeRate.Top = 0.0!
        Me.lblFullTimeRate.Width = 0.3333333!
        '
        'Label105
        '
        Me.Label105.Height = 0.2916667!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 7.666667!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label105.Tag = "DetachedLabel"
        Me.Label105.Text = "Sched.      Stop"
        Me.Label105.Top = 0.0!
        Me.Label105.Width = 0.4583333!
        '
        'txtPrivateFamily
        '
        Me.txtPrivateFamily.DataField = "PrivateFamily"
        Me.txtPrivateFamily.Height = 0.1875!
        Me.txtPrivateFamily.Left = 0.0!
        Me.txtPrivateFamily.Name = "txtPrivateFamily"
        Me.txtPrivateFamily.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtPrivateFamily.Tag = "DetachedLabel"
        Me.txtPrivateFamily.Text = "PrivateFamily"
        Me.txtPrivateFamily.Top = 0.0!
        Me.txtPrivateFamily.Visible = False
        Me.txtPrivateFamily.Width = 0.4583333!
        '
        'lblFullFeeRate
        '
        Me.lblFullFeeRate.Height = 0.2916667!
        Me.lblFullFeeRate.HyperLink = Nothing
        Me.lblFullFeeRate.Left = 3.166667!
        Me.lblFullFeeRate.Name = "lblFullFeeRate"
        Me.lblFullFeeRate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: center"
        Me.lblFullFeeRate.Tag = "DetachedLabel"
        Me.lblFullFeeRate.Text = "Full Fee  Reg. - Vac."
        Me.lblFullFeeRate.Top = 0.0!
        Me.lblFullFeeRate.Width = 0.6666667!
        '
        'PrivateFamilyFooter
        '
        Me.PrivateFamilyFooter.Height = 0.0!
        Me.PrivateFamilyFooter.Name = "PrivateFamilyFooter"
        Me.PrivateFamilyFooter.Visible = False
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
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.09100001!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 8.417001!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.051!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.882025!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.08416666!
        Me.Label119.Width = 0.7565833!
        '
        'RosterByStatusReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptRosterByStatus]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.4583!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ClassNameHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.PrivateFamilyHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PrivateFamilyFooter)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ClassNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.CriteriaFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullFeeRateRegular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullFeeRateVacation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDivision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPartTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFullTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrivateFamily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFullFeeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFullFeeRateRegular As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label95 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text106 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text101 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFullFeeRateVacation As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label108 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents cmbDivision As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text109 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text111 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label112 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text113 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text115 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label116 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text117 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label118 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CriteriaFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PrivateFamilyHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PrivateFamilyFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSpecialist As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFullTimeRate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPrivateFamily As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFullFeeRate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
