<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_DALLAFEN_Consortium
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Header1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Footer1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtNOAText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNOAHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNOADate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrimaryParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCaseNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpecialistNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpecialistPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label277 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label279 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label281 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label282 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label283 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label284 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text236 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrimaryParentAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrimaryParentCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line286 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtNOAFooter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_Consortium))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.txtNOAText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Header1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtNOAHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNOADate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCaseNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialist = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialistNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialistPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label277 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label279 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label281 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label282 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label283 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label284 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text236 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryParentAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryParentCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Footer1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line286 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtNOAFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        CType(Me.txtNOAText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOAHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label284, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParentAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParentCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOAFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtNOAText
        '
        Me.txtNOAText.DataField = "NOAText"
        Me.txtNOAText.Height = 2.5!
        Me.txtNOAText.Left = 0.0!
        Me.txtNOAText.Name = "txtNOAText"
        Me.txtNOAText.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtNOAText.Tag = ""
        Me.txtNOAText.Text = "NOAText"
        Me.txtNOAText.Top = 3.708!
        Me.txtNOAText.Width = 7.416667!
        '
        'Header1
        '
        Me.Header1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNOAHeader, Me.Label0, Me.Label1, Me.Label2, Me.Label4, Me.Label6, Me.Label8, Me.Label12, Me.Label14, Me.Label16, Me.txtNOADate, Me.txtPrimaryParentName, Me.txtCaseNumber, Me.txtSpecialist, Me.txtSpecialistNumber, Me.txtSpecialistPhone, Me.txtAgencyAddress, Me.txtAgencyCityStateZip, Me.txtAgencyExtension, Me.Label277, Me.Label279, Me.Label281, Me.Label282, Me.Label283, Me.Label284, Me.Label25, Me.Text236, Me.txtPrimaryParentAddress, Me.txtPrimaryParentCityStateZip, Me.txtNOAText})
        Me.Header1.Height = 6.250333!
        Me.Header1.Name = "Header1"
        '
        'txtNOAHeader
        '
        Me.txtNOAHeader.DataField = "NOAHeader"
        Me.txtNOAHeader.Height = 0.2083333!
        Me.txtNOAHeader.Left = 0.0!
        Me.txtNOAHeader.Name = "txtNOAHeader"
        Me.txtNOAHeader.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: center; ddo-char-set: 1"
        Me.txtNOAHeader.Tag = ""
        Me.txtNOAHeader.Text = "NOAHeader"
        Me.txtNOAHeader.Top = 0.0!
        Me.txtNOAHeader.Width = 7.5!
        '
        'Label0
        '
        Me.Label0.Height = 0.2083333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "NOTICE OF ACTION"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 1.666667!
        '
        'Label1
        '
        Me.Label1.Height = 0.5416667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.458333!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "STATE OF CALIFORNIA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HEALTH AND WELFARE AGENCY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEPARTMENT OF SOCIAL SERVICES"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 2.041667!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.75!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Notice Date:"
        Me.Label2.Top = 0.6666667!
        Me.Label2.Width = 0.8333333!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.75!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Case"
        Me.Label4.Top = 0.875!
        Me.Label4.Width = 0.8333333!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Name:"
        Me.Label6.Top = 1.083333!
        Me.Label6.Width = 0.5833333!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.75!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Worker"
        Me.Label8.Top = 1.5!
        Me.Label8.Width = 0.8333333!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Name:"
        Me.Label12.Top = 1.708333!
        Me.Label12.Width = 0.5833333!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Number:"
        Me.Label14.Top = 1.916667!
        Me.Label14.Width = 0.5833333!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.0!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Address:"
        Me.Label16.Top = 2.333333!
        Me.Label16.Width = 0.5833333!
        '
        'txtNOADate
        '
        Me.txtNOADate.DataField = "NOADate"
        Me.txtNOADate.Height = 0.1666667!
        Me.txtNOADate.Left = 4.666667!
        Me.txtNOADate.Name = "txtNOADate"
        Me.txtNOADate.OutputFormat = resources.GetString("txtNOADate.OutputFormat")
        Me.txtNOADate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtNOADate.Tag = ""
        Me.txtNOADate.Text = "NOADate"
        Me.txtNOADate.Top = 0.6666667!
        Me.txtNOADate.Width = 2.583333!
        '
        'txtPrimaryParentName
        '
        Me.txtPrimaryParentName.DataField = "FamilyName"
        Me.txtPrimaryParentName.Height = 0.1666667!
        Me.txtPrimaryParentName.Left = 4.666667!
        Me.txtPrimaryParentName.Name = "txtPrimaryParentName"
        Me.txtPrimaryParentName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentName.Tag = ""
        Me.txtPrimaryParentName.Text = "FamilyName"
        Me.txtPrimaryParentName.Top = 1.083333!
        Me.txtPrimaryParentName.Width = 2.583333!
        '
        'txtCaseNumber
        '
        Me.txtCaseNumber.DataField = "CaseNumber"
        Me.txtCaseNumber.Height = 0.1666667!
        Me.txtCaseNumber.Left = 4.666667!
        Me.txtCaseNumber.Name = "txtCaseNumber"
        Me.txtCaseNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtCaseNumber.Tag = ""
        Me.txtCaseNumber.Text = "CaseNumber"
        Me.txtCaseNumber.Top = 1.291667!
        Me.txtCaseNumber.Width = 2.583333!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "SpecialistName"
        Me.txtSpecialist.Height = 0.1666667!
        Me.txtSpecialist.Left = 4.666667!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = Nothing
        Me.txtSpecialist.Top = 1.708333!
        Me.txtSpecialist.Width = 2.583333!
        '
        'txtSpecialistNumber
        '
        Me.txtSpecialistNumber.DataField = "SpecialistNumber"
        Me.txtSpecialistNumber.Height = 0.1666667!
        Me.txtSpecialistNumber.Left = 4.666667!
        Me.txtSpecialistNumber.Name = "txtSpecialistNumber"
        Me.txtSpecialistNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSpecialistNumber.Tag = ""
        Me.txtSpecialistNumber.Text = "SpecialistNumber"
        Me.txtSpecialistNumber.Top = 1.916667!
        Me.txtSpecialistNumber.Width = 2.583333!
        '
        'txtSpecialistPhone
        '
        Me.txtSpecialistPhone.DataField = "AgencyPhone"
        Me.txtSpecialistPhone.Height = 0.1666667!
        Me.txtSpecialistPhone.Left = 4.666667!
        Me.txtSpecialistPhone.Name = "txtSpecialistPhone"
        Me.txtSpecialistPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSpecialistPhone.Tag = ""
        Me.txtSpecialistPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.txtSpecialistPhone.Top = 2.125!
        Me.txtSpecialistPhone.Width = 1.125!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyStreetAddress"
        Me.txtAgencyAddress.Height = 0.1770833!
        Me.txtAgencyAddress.Left = 4.666667!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyStreetAddress"
        Me.txtAgencyAddress.Top = 2.333333!
        Me.txtAgencyAddress.Width = 2.583333!
        '
        'txtAgencyCityStateZip
        '
        Me.txtAgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Height = 0.1770833!
        Me.txtAgencyCityStateZip.Left = 4.666667!
        Me.txtAgencyCityStateZip.Name = "txtAgencyCityStateZip"
        Me.txtAgencyCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyCityStateZip.Tag = ""
        Me.txtAgencyCityStateZip.Text = "AgencyCityStateZip"
        Me.txtAgencyCityStateZip.Top = 2.541667!
        Me.txtAgencyCityStateZip.Width = 2.583333!
        '
        'txtAgencyExtension
        '
        Me.txtAgencyExtension.DataField = "AgencyExtension"
        Me.txtAgencyExtension.Height = 0.1770833!
        Me.txtAgencyExtension.Left = 5.916667!
        Me.txtAgencyExtension.Name = "txtAgencyExtension"
        Me.txtAgencyExtension.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyExtension.Tag = ""
        Me.txtAgencyExtension.Text = "AgencyExtension"
        Me.txtAgencyExtension.Top = 2.125!
        Me.txtAgencyExtension.Width = 0.625!
        '
        'Label277
        '
        Me.Label277.Height = 0.1666667!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 4.0!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label277.Tag = ""
        Me.Label277.Text = "Telephone:"
        Me.Label277.Top = 2.125!
        Me.Label277.Width = 0.5833333!
        '
        'Label279
        '
        Me.Label279.Height = 0.1666667!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 4.0!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label279.Tag = ""
        Me.Label279.Text = "Number:"
        Me.Label279.Top = 1.291667!
        Me.Label279.Width = 0.5833333!
        '
        'Label281
        '
        Me.Label281.Height = 0.1666667!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 4.666667!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label281.Tag = ""
        Me.Label281.Text = "Questions?  Ask your Worker."
        Me.Label281.Top = 2.958333!
        Me.Label281.Width = 1.53125!
        '
        'Label282
        '
        Me.Label282.Height = 0.1666667!
        Me.Label282.HyperLink = Nothing
        Me.Label282.Left = 4.666667!
        Me.Label282.Name = "Label282"
        Me.Label282.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label282.Tag = ""
        Me.Label282.Text = "State Hearing:"
        Me.Label282.Top = 3.25!
        Me.Label282.Width = 0.8333333!
        '
        'Label283
        '
        Me.Label283.Height = 0.1666667!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 5.5!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label283.Tag = ""
        Me.Label283.Text = "If you think this action is wrong, you"
        Me.Label283.Top = 3.25!
        Me.Label283.Width = 1.958333!
        '
        'Label284
        '
        Me.Label284.Height = 0.1666667!
        Me.Label284.HyperLink = Nothing
        Me.Label284.Left = 4.666667!
        Me.Label284.Name = "Label284"
        Me.Label284.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label284.Tag = ""
        Me.Label284.Text = "can ask for a hearing.  The back of this page tells how."
        Me.Label284.Top = 3.416667!
        Me.Label284.Width = 2.791667!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.2916667!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "(ADDRESSEE)"
        Me.Label25.Top = 1.125!
        Me.Label25.Width = 1.125!
        '
        'Text236
        '
        Me.Text236.DataField = "FamilyName"
        Me.Text236.Height = 0.2083333!
        Me.Text236.Left = 0.2916667!
        Me.Text236.Name = "Text236"
        Me.Text236.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whi" &
    "te-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text236.Tag = ""
        Me.Text236.Text = "FamilyName"
        Me.Text236.Top = 1.416667!
        Me.Text236.Width = 2.916667!
        '
        'txtPrimaryParentAddress
        '
        Me.txtPrimaryParentAddress.DataField = "StreetAddress"
        Me.txtPrimaryParentAddress.Height = 0.2083333!
        Me.txtPrimaryParentAddress.Left = 0.2916667!
        Me.txtPrimaryParentAddress.Name = "txtPrimaryParentAddress"
        Me.txtPrimaryParentAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; w" &
    "hite-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentAddress.Tag = ""
        Me.txtPrimaryParentAddress.Text = "StreetAddress"
        Me.txtPrimaryParentAddress.Top = 1.708333!
        Me.txtPrimaryParentAddress.Width = 2.916667!
        '
        'txtPrimaryParentCityStateZip
        '
        Me.txtPrimaryParentCityStateZip.DataField = "CityStateZip"
        Me.txtPrimaryParentCityStateZip.Height = 0.2083333!
        Me.txtPrimaryParentCityStateZip.Left = 0.2916667!
        Me.txtPrimaryParentCityStateZip.Name = "txtPrimaryParentCityStateZip"
        Me.txtPrimaryParentCityStateZip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; w" &
    "hite-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPrimaryParentCityStateZip.Tag = ""
        Me.txtPrimaryParentCityStateZip.Text = "=([CityState]) & "" "" & ([ZipCode])"
        Me.txtPrimaryParentCityStateZip.Top = 2.0!
        Me.txtPrimaryParentCityStateZip.Width = 2.916667!
        '
        'Footer1
        '
        Me.Footer1.CanGrow = False
        Me.Footer1.Height = 0.0!
        Me.Footer1.KeepTogether = True
        Me.Footer1.Name = "Footer1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label43, Me.Line286, Me.txtNOAFooter, Me.Label3, Me.Label5, Me.Label7, Me.Label9, Me.Label10, Me.Shape1, Me.Shape2, Me.Shape3})
        Me.GroupFooter1.Height = 2.531667!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PrintAtBottom = True
        '
        'Label43
        '
        Me.Label43.Height = 0.5416667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.0!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Rules: These rules apply.  You may review them at your welfare office: Welfare an" &
    "d Education Code Sections: 8350-8353, 8357 WIC 11322.9, 11323.4, 11323.6, 11323." &
    "8 and 11324"
        Me.Label43.Top = 1.782!
        Me.Label43.Width = 3.708333!
        '
        'Line286
        '
        Me.Line286.Height = 0.0!
        Me.Line286.Left = 0.0!
        Me.Line286.LineWeight = 0.0!
        Me.Line286.Name = "Line286"
        Me.Line286.Tag = ""
        Me.Line286.Top = 2.323333!
        Me.Line286.Width = 7.5!
        Me.Line286.X1 = 0.0!
        Me.Line286.X2 = 7.5!
        Me.Line286.Y1 = 2.323333!
        Me.Line286.Y2 = 2.323333!
        '
        'txtNOAFooter
        '
        Me.txtNOAFooter.DataField = "NOAFooter"
        Me.txtNOAFooter.Height = 0.1666667!
        Me.txtNOAFooter.Left = 0.0!
        Me.txtNOAFooter.Name = "txtNOAFooter"
        Me.txtNOAFooter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtNOAFooter.Tag = ""
        Me.txtNOAFooter.Text = "NOAFooter"
        Me.txtNOAFooter.Top = 2.365!
        Me.txtNOAFooter.Width = 5.0!
        '
        'Label3
        '
        Me.Label3.Height = 0.1667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.198!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Your child care payment is based on the information you gave us."
        Me.Label3.Top = 0.167!
        Me.Label3.Width = 7.125!
        '
        'Label5
        '
        Me.Label5.Height = 0.33!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.2083!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "The rate is what your child care provider charges or the most we can pay based on " &
    "your area's child care costs, which ever is less."
        Me.Label5.Top = 0.4167!
        Me.Label5.Width = 7.125!
        '
        'Label7
        '
        Me.Label7.Height = 0.33!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.2083!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Child care payments will be paid to your provider.  The county will only pay child " &
    "care for the hours and days you are attending your approved activity/program."
        Me.Label7.Top = 0.8333!
        Me.Label7.Width = 7.125!
        '
        'Label9
        '
        Me.Label9.Height = 0.33!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.08329999!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: 1" &
    ""
        Me.Label9.Tag = ""
        Me.Label9.Text = "YOU MUST TELL US BEFORE YOU CHANGE CHILD CARE PROVIDERS EXCEPT IN AN EMERGENCY OR W" &
    "E MAY NOT BE ABLE TO APPROVE AND PAY THE NEW PROVIDER"
        Me.Label9.Top = 1.25!
        Me.Label9.Width = 7.25!
        '
        'Label10
        '
        Me.Label10.Height = 0.1667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.6979!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Terminated"
        Me.Label10.Top = 0.0!
        Me.Label10.Visible = False
        Me.Label10.Width = 0.625!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape1.Height = 0.083!
        Me.Shape1.Left = 0.0!
        Me.Shape1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.RoundRect
        Me.Shape1.Top = 0.167!
        Me.Shape1.Width = 0.08300021!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape2.Height = 0.083!
        Me.Shape2.Left = 0.0!
        Me.Shape2.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.RoundRect
        Me.Shape2.Top = 0.487!
        Me.Shape2.Width = 0.08300021!
        '
        'Shape3
        '
        Me.Shape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape3.Height = 0.083!
        Me.Shape3.Left = 0.0!
        Me.Shape3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.RoundRect
        Me.Shape3.Top = 0.895!
        Me.Shape3.Width = 0.08300021!
        '
        'FamilyNOAReport_DALLAFEN_Consortium
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_SydeRex]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.447917!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.Footer1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtNOAText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label284, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
