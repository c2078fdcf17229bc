<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IndependentContractorReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IndependentContractorReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.IndependentContractorReport_Provider = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.txtPageNumber = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Box195 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box6 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box7 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box8 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box14 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box15 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box16 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box17 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box18 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box21 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box22 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box25 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box27 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box63 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box64 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box65 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyState = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblExtension = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFederalIDNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEmployerAccountNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFederalIDNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmployerAccountNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContact, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.IndependentContractorReport_Provider})
        Me.Detail1.Height = 1.875!
        Me.Detail1.Name = "Detail1"
        '
        'IndependentContractorReport_Provider
        '
        Me.IndependentContractorReport_Provider.CloseBorder = False
        Me.IndependentContractorReport_Provider.Height = 1.874306!
        Me.IndependentContractorReport_Provider.Left = 0.125!
        Me.IndependentContractorReport_Provider.Name = "IndependentContractorReport_Provider"
        Me.IndependentContractorReport_Provider.Report = Nothing
        Me.IndependentContractorReport_Provider.ReportName = "IndependentContractorReport_Provider"
        Me.IndependentContractorReport_Provider.Top = 0.0!
        Me.IndependentContractorReport_Provider.Width = 7.125!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPageNumber, Me.Label134, Me.Label136})
        Me.PageFooter.Height = 0.417!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPageNumber
        '
        Me.txtPageNumber.FormatString = "Page {PageNumber} of {PageCount}"
        Me.txtPageNumber.Height = 0.1667!
        Me.txtPageNumber.Left = 0.083!
        Me.txtPageNumber.Name = "txtPageNumber"
        Me.txtPageNumber.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; " &
    "font-weight: normal; text-align: center"
        Me.txtPageNumber.Top = 0.25!
        Me.txtPageNumber.Width = 7.0833!
        '
        'Label134
        '
        Me.Label134.Height = 0.1666667!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 0.08333334!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label134.Tag = ""
        Me.Label134.Text = "DE 542 (7-00)(INTERNET)     MAIL TO:Employment Development Department, P.O. B" &
    "ox 997350, MIC 99, Norrodex, CA 85899, FAX TO (916) 255-3211"
        Me.Label134.Top = 0.08333334!
        Me.Label134.Width = 7.083333!
        '
        'Label136
        '
        Me.Label136.Height = 0.125!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 6.791667!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label136.Tag = ""
        Me.Label136.Text = "CU"
        Me.Label136.Top = 0.25!
        Me.Label136.Width = 0.2083333!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box195, Me.Label0, Me.Label2, Me.Box5, Me.Box6, Me.Box7, Me.Box8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Box14, Me.Box15, Me.Box16, Me.Box17, Me.Box18, Me.Label19, Me.Label20, Me.Box21, Me.Box22, Me.Label23, Me.Label24, Me.Box25, Me.Box27, Me.Label61, Me.Label62, Me.Box63, Me.Box64, Me.Box65, Me.Label66, Me.Label34, Me.txtAgencyName, Me.txtAgencyStreetAddress, Me.txtAgencyCity, Me.txtAgencyState, Me.txtAgencyZipCode, Me.txtAgencyPhone, Me.txtAgencyExtension, Me.lblExtension, Me.txtFederalIDNumber, Me.txtEmployerAccountNumber, Me.ReportDate, Me.txtContact})
        Me.ReportHeader.Height = 3.875!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Box195
        '
        Me.Box195.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box195.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box195.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box195.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box195.Height = 2.5!
        Me.Box195.Left = 0.125!
        Me.Box195.Name = "Box195"
        Me.Box195.RoundingRadius = 9.999999!
        Me.Box195.Tag = ""
        Me.Box195.Top = 1.0!
        Me.Box195.Width = 7.0!
        '
        'Label0
        '
        Me.Label0.Height = 0.5833333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.04166667!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "REPORT OF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INDEPENDENT CONTRACTOR(S)"
        Me.Label0.Top = 0.04166667!
        Me.Label0.Width = 7.166667!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.2083333!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "SERVICE RECIPIENT (BUSINESS OR GOVERNMENT ENTITY):"
        Me.Label2.Top = 0.8333333!
        Me.Label2.Width = 3.322917!
        '
        'Box5
        '
        Me.Box5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box5.Height = 0.625!
        Me.Box5.Left = 0.125!
        Me.Box5.LineWeight = 0!
        Me.Box5.Name = "Box5"
        Me.Box5.RoundingRadius = 9.999999!
        Me.Box5.Tag = ""
        Me.Box5.Top = 1.0!
        Me.Box5.Width = 7.0!
        '
        'Box6
        '
        Me.Box6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box6.Height = 0.625!
        Me.Box6.Left = 0.125!
        Me.Box6.LineWeight = 0!
        Me.Box6.Name = "Box6"
        Me.Box6.RoundingRadius = 9.999999!
        Me.Box6.Tag = ""
        Me.Box6.Top = 1.625!
        Me.Box6.Width = 7.0!
        '
        'Box7
        '
        Me.Box7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box7.Height = 0.625!
        Me.Box7.Left = 0.125!
        Me.Box7.LineWeight = 0!
        Me.Box7.Name = "Box7"
        Me.Box7.RoundingRadius = 9.999999!
        Me.Box7.Tag = ""
        Me.Box7.Top = 2.25!
        Me.Box7.Width = 7.0!
        '
        'Box8
        '
        Me.Box8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box8.Height = 0.625!
        Me.Box8.Left = 0.125!
        Me.Box8.LineWeight = 0!
        Me.Box8.Name = "Box8"
        Me.Box8.RoundingRadius = 9.999999!
        Me.Box8.Tag = ""
        Me.Box8.Top = 2.875!
        Me.Box8.Width = 7.0!
        '
        'Label9
        '
        Me.Label9.Height = 0.125!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.2083333!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "DATE"
        Me.Label9.Top = 1.083333!
        Me.Label9.Width = 0.3541667!
        '
        'Label10
        '
        Me.Label10.Height = 0.125!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 1.5!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "FEDERAL ID NO."
        Me.Label10.Top = 1.083333!
        Me.Label10.Width = 0.875!
        '
        'Label11
        '
        Me.Label11.Height = 0.125!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.041667!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "CA EMPLOYER ACCOUNT NO."
        Me.Label11.Top = 1.083333!
        Me.Label11.Width = 1.375!
        '
        'Label12
        '
        Me.Label12.Height = 0.125!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.583333!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "SOCIAL SECURITY NO."
        Me.Label12.Top = 1.083333!
        Me.Label12.Width = 1.375!
        '
        'Label13
        '
        Me.Label13.Height = 0.125!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 6.083333!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "NO. OF FORMS NEEDED"
        Me.Label13.Top = 1.083333!
        Me.Label13.Width = 1.041667!
        '
        'Box14
        '
        Me.Box14.BackColor = System.Drawing.Color.White
        Me.Box14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box14.Height = 0.2916667!
        Me.Box14.Left = 0.2083333!
        Me.Box14.LineWeight = 0!
        Me.Box14.Name = "Box14"
        Me.Box14.RoundingRadius = 9.999999!
        Me.Box14.Tag = ""
        Me.Box14.Top = 1.25!
        Me.Box14.Width = 1.125!
        '
        'Box15
        '
        Me.Box15.BackColor = System.Drawing.Color.White
        Me.Box15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box15.Height = 0.2916667!
        Me.Box15.Left = 1.5!
        Me.Box15.LineWeight = 0!
        Me.Box15.Name = "Box15"
        Me.Box15.RoundingRadius = 9.999999!
        Me.Box15.Tag = ""
        Me.Box15.Top = 1.25!
        Me.Box15.Width = 1.375!
        '
        'Box16
        '
        Me.Box16.BackColor = System.Drawing.Color.White
        Me.Box16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box16.Height = 0.2916667!
        Me.Box16.Left = 3.041667!
        Me.Box16.LineWeight = 0!
        Me.Box16.Name = "Box16"
        Me.Box16.RoundingRadius = 9.999999!
        Me.Box16.Tag = ""
        Me.Box16.Top = 1.25!
        Me.Box16.Width = 1.375!
        '
        'Box17
        '
        Me.Box17.BackColor = System.Drawing.Color.White
        Me.Box17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box17.Height = 0.2916667!
        Me.Box17.Left = 4.583333!
        Me.Box17.LineWeight = 0!
        Me.Box17.Name = "Box17"
        Me.Box17.RoundingRadius = 9.999999!
        Me.Box17.Tag = ""
        Me.Box17.Top = 1.25!
        Me.Box17.Width = 1.375!
        '
        'Box18
        '
        Me.Box18.BackColor = System.Drawing.Color.White
        Me.Box18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box18.Height = 0.2916667!
        Me.Box18.Left = 6.458333!
        Me.Box18.LineWeight = 0!
        Me.Box18.Name = "Box18"
        Me.Box18.RoundingRadius = 9.999999!
        Me.Box18.Tag = ""
        Me.Box18.Top = 1.25!
        Me.Box18.Width = 0.375!
        '
        'Label19
        '
        Me.Label19.Height = 0.125!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.2083333!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "SERVICE RECIPIENT NAME/BUSINESS NAME"
        Me.Label19.Top = 1.708333!
        Me.Label19.Width = 1.84!
        '
        'Label20
        '
        Me.Label20.Height = 0.125!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 4.583333!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "CONTACT PERSON"
        Me.Label20.Top = 1.708333!
        Me.Label20.Width = 0.875!
        '
        'Box21
        '
        Me.Box21.BackColor = System.Drawing.Color.White
        Me.Box21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box21.Height = 0.2916667!
        Me.Box21.Left = 0.2083333!
        Me.Box21.LineWeight = 0!
        Me.Box21.Name = "Box21"
        Me.Box21.RoundingRadius = 9.999999!
        Me.Box21.Tag = ""
        Me.Box21.Top = 1.875!
        Me.Box21.Width = 4.208333!
        '
        'Box22
        '
        Me.Box22.BackColor = System.Drawing.Color.White
        Me.Box22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box22.Height = 0.2916667!
        Me.Box22.Left = 4.583333!
        Me.Box22.LineWeight = 0!
        Me.Box22.Name = "Box22"
        Me.Box22.RoundingRadius = 9.999999!
        Me.Box22.Tag = ""
        Me.Box22.Top = 1.875!
        Me.Box22.Width = 2.291667!
        '
        'Label23
        '
        Me.Label23.Height = 0.125!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.2083333!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "ADDRESS"
        Me.Label23.Top = 2.333333!
        Me.Label23.Width = 1.833333!
        '
        'Label24
        '
        Me.Label24.Height = 0.125!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 4.583333!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "TELEPHONE NO."
        Me.Label24.Top = 2.333333!
        Me.Label24.Width = 0.875!
        '
        'Box25
        '
        Me.Box25.BackColor = System.Drawing.Color.White
        Me.Box25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box25.Height = 0.2916667!
        Me.Box25.Left = 0.2083333!
        Me.Box25.LineWeight = 0!
        Me.Box25.Name = "Box25"
        Me.Box25.RoundingRadius = 9.999999!
        Me.Box25.Tag = ""
        Me.Box25.Top = 2.5!
        Me.Box25.Width = 4.208333!
        '
        'Box27
        '
        Me.Box27.BackColor = System.Drawing.Color.White
        Me.Box27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box27.Height = 0.2916667!
        Me.Box27.Left = 4.583333!
        Me.Box27.LineWeight = 0!
        Me.Box27.Name = "Box27"
        Me.Box27.RoundingRadius = 9.999999!
        Me.Box27.Tag = ""
        Me.Box27.Top = 2.5!
        Me.Box27.Width = 2.291667!
        '
        'Label61
        '
        Me.Label61.Height = 0.125!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.2083333!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label61.Tag = ""
        Me.Label61.Text = "CITY"
        Me.Label61.Top = 2.958333!
        Me.Label61.Width = 1.833333!
        '
        'Label62
        '
        Me.Label62.Height = 0.125!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 4.583333!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label62.Tag = ""
        Me.Label62.Text = "STATE"
        Me.Label62.Top = 2.958333!
        Me.Label62.Width = 0.4166667!
        '
        'Box63
        '
        Me.Box63.BackColor = System.Drawing.Color.White
        Me.Box63.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box63.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box63.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box63.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box63.Height = 0.2916667!
        Me.Box63.Left = 0.2083333!
        Me.Box63.LineWeight = 0!
        Me.Box63.Name = "Box63"
        Me.Box63.RoundingRadius = 9.999999!
        Me.Box63.Tag = ""
        Me.Box63.Top = 3.125!
        Me.Box63.Width = 4.208333!
        '
        'Box64
        '
        Me.Box64.BackColor = System.Drawing.Color.White
        Me.Box64.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box64.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box64.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box64.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box64.Height = 0.2916667!
        Me.Box64.Left = 4.583333!
        Me.Box64.LineWeight = 0!
        Me.Box64.Name = "Box64"
        Me.Box64.RoundingRadius = 9.999999!
        Me.Box64.Tag = ""
        Me.Box64.Top = 3.125!
        Me.Box64.Width = 0.5!
        '
        'Box65
        '
        Me.Box65.BackColor = System.Drawing.Color.White
        Me.Box65.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box65.Height = 0.2916667!
        Me.Box65.Left = 5.25!
        Me.Box65.LineWeight = 0!
        Me.Box65.Name = "Box65"
        Me.Box65.RoundingRadius = 9.999999!
        Me.Box65.Tag = ""
        Me.Box65.Top = 3.125!
        Me.Box65.Width = 1.125!
        '
        'Label66
        '
        Me.Label66.Height = 0.125!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 5.25!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label66.Tag = ""
        Me.Label66.Text = "ZIP"
        Me.Label66.Top = 2.958333!
        Me.Label66.Width = 0.4166667!
        '
        'Label34
        '
        Me.Label34.Height = 0.1666667!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.2083333!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "SERVICE PROVIDER (INDEPENDENT CONTRACTOR):"
        Me.Label34.Top = 3.708333!
        Me.Label34.Width = 3.322917!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.CanGrow = False
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2083333!
        Me.txtAgencyName.Left = 0.25!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 1.916667!
        Me.txtAgencyName.Width = 4.125!
        '
        'txtAgencyStreetAddress
        '
        Me.txtAgencyStreetAddress.CanGrow = False
        Me.txtAgencyStreetAddress.DataField = "AgencyStreetAddress"
        Me.txtAgencyStreetAddress.Height = 0.2083333!
        Me.txtAgencyStreetAddress.Left = 0.25!
        Me.txtAgencyStreetAddress.Name = "txtAgencyStreetAddress"
        Me.txtAgencyStreetAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyStreetAddress.Tag = ""
        Me.txtAgencyStreetAddress.Text = "AgencyStreetAddress"
        Me.txtAgencyStreetAddress.Top = 2.541667!
        Me.txtAgencyStreetAddress.Width = 4.125!
        '
        'txtAgencyCity
        '
        Me.txtAgencyCity.CanGrow = False
        Me.txtAgencyCity.DataField = "AgencyCity"
        Me.txtAgencyCity.Height = 0.2083333!
        Me.txtAgencyCity.Left = 0.25!
        Me.txtAgencyCity.Name = "txtAgencyCity"
        Me.txtAgencyCity.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyCity.Tag = ""
        Me.txtAgencyCity.Text = "AgencyCity"
        Me.txtAgencyCity.Top = 3.166667!
        Me.txtAgencyCity.Width = 4.125!
        '
        'txtAgencyState
        '
        Me.txtAgencyState.CanGrow = False
        Me.txtAgencyState.DataField = "AgencyState"
        Me.txtAgencyState.Height = 0.2083333!
        Me.txtAgencyState.Left = 4.625!
        Me.txtAgencyState.Name = "txtAgencyState"
        Me.txtAgencyState.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyState.Tag = ""
        Me.txtAgencyState.Text = "AgencyState"
        Me.txtAgencyState.Top = 3.166667!
        Me.txtAgencyState.Width = 0.4166667!
        '
        'txtAgencyZipCode
        '
        Me.txtAgencyZipCode.CanGrow = False
        Me.txtAgencyZipCode.DataField = "AgencyZipCode"
        Me.txtAgencyZipCode.Height = 0.2083333!
        Me.txtAgencyZipCode.Left = 5.291667!
        Me.txtAgencyZipCode.Name = "txtAgencyZipCode"
        Me.txtAgencyZipCode.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyZipCode.Tag = ""
        Me.txtAgencyZipCode.Text = "AgencyZipCode"
        Me.txtAgencyZipCode.Top = 3.166667!
        Me.txtAgencyZipCode.Width = 1.041667!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.CanGrow = False
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.2083333!
        Me.txtAgencyPhone.Left = 4.625!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 2.541667!
        Me.txtAgencyPhone.Width = 1.25!
        '
        'txtAgencyExtension
        '
        Me.txtAgencyExtension.CanGrow = False
        Me.txtAgencyExtension.DataField = "AgencyExtension"
        Me.txtAgencyExtension.Height = 0.2083333!
        Me.txtAgencyExtension.Left = 6.125!
        Me.txtAgencyExtension.Name = "txtAgencyExtension"
        Me.txtAgencyExtension.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyExtension.Tag = ""
        Me.txtAgencyExtension.Text = "AgencyExtension"
        Me.txtAgencyExtension.Top = 2.541667!
        Me.txtAgencyExtension.Width = 0.5!
        '
        'lblExtension
        '
        Me.lblExtension.Height = 0.2083333!
        Me.lblExtension.HyperLink = Nothing
        Me.lblExtension.Left = 5.875!
        Me.lblExtension.Name = "lblExtension"
        Me.lblExtension.Style = "color: Black; font-weight: normal; text-align: left"
        Me.lblExtension.Tag = ""
        Me.lblExtension.Text = "ex."
        Me.lblExtension.Top = 2.541667!
        Me.lblExtension.Width = 0.25!
        '
        'txtFederalIDNumber
        '
        Me.txtFederalIDNumber.CanGrow = False
        Me.txtFederalIDNumber.DataField = "FederalIDNumber"
        Me.txtFederalIDNumber.Height = 0.2083333!
        Me.txtFederalIDNumber.Left = 1.541667!
        Me.txtFederalIDNumber.Name = "txtFederalIDNumber"
        Me.txtFederalIDNumber.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtFederalIDNumber.Tag = ""
        Me.txtFederalIDNumber.Text = "FederalIDNumber"
        Me.txtFederalIDNumber.Top = 1.291667!
        Me.txtFederalIDNumber.Width = 1.291667!
        '
        'txtEmployerAccountNumber
        '
        Me.txtEmployerAccountNumber.CanGrow = False
        Me.txtEmployerAccountNumber.DataField = "EmployerAccountNumber"
        Me.txtEmployerAccountNumber.Height = 0.2083333!
        Me.txtEmployerAccountNumber.Left = 3.083333!
        Me.txtEmployerAccountNumber.Name = "txtEmployerAccountNumber"
        Me.txtEmployerAccountNumber.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtEmployerAccountNumber.Tag = ""
        Me.txtEmployerAccountNumber.Text = "EmployerAccountNumber"
        Me.txtEmployerAccountNumber.Top = 1.291667!
        Me.txtEmployerAccountNumber.Width = 1.291667!
        '
        'ReportDate
        '
        Me.ReportDate.CanGrow = False
        Me.ReportDate.DataField = "ReportDate"
        Me.ReportDate.Height = 0.2083333!
        Me.ReportDate.Left = 0.25!
        Me.ReportDate.Name = "ReportDate"
        Me.ReportDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.ReportDate.Tag = ""
        Me.ReportDate.Text = Nothing
        Me.ReportDate.Top = 1.291667!
        Me.ReportDate.Width = 1.041667!
        '
        'txtContact
        '
        Me.txtContact.CanGrow = False
        Me.txtContact.DataField = "Contact"
        Me.txtContact.Height = 0.2083333!
        Me.txtContact.Left = 4.625!
        Me.txtContact.Name = "txtContact"
        Me.txtContact.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtContact.Tag = ""
        Me.txtContact.Text = "Contact"
        Me.txtContact.Top = 1.916667!
        Me.txtContact.Width = 2.208333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'IndependentContractorReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportDesigner\Documents\CARERepo" &
    "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptIndependentContractors]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.25!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weigh" &
            "t: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-sty" &
            "le: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFederalIDNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmployerAccountNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents IndependentContractorReport_Provider As GrapeCity.ActiveReports.SectionReportModel.SubReport

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box5 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box6 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box7 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box8 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box14 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box15 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box16 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box17 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box18 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box21 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box22 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box25 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box27 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box63 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box64 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box65 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box195 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyCity As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyState As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblExtension As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFederalIDNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtEmployerAccountNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ReportDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPageNumber As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
