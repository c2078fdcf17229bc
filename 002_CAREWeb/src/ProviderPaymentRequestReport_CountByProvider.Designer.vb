Imports System.ComponentModel
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.PageReportModel
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Core.Styling
Imports GrapeCity.ActiveReports.Globalization

''' <summary>
''' Summary description for ProviderPaymentRequestReport_CountByProvider.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ProviderPaymentRequestReport_CountByProvider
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderPaymentRequestReport_CountByProvider))
        Dim GrapeCity_ActiveReports_Data_OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildNameStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildNameStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyNameStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyNameStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label112 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Month_Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Year_Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTimeSheetIDStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTimeSheetIDStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label135 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label133 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCountByProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.DetailLabelHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDescription = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DetailLabelFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildNameStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildNameStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyNameStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyNameStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Month_Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Year_Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeSheetIDStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeSheetIDStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCountByProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line7, Me.Line8})
        Me.PageHeader.Height = 0.5416667!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.375!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.08333334!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "color: #004080; font-size: 24pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Provider Payment Request Count by Provider"
        Me.lblTitle.Top = 0.0!
        Me.lblTitle.Width = 7.333333!
        '
        'Line7
        '
        Me.Line7.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line7.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line7.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line7.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.08333334!
        Me.Line7.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.4166667!
        Me.Line7.Width = 7.332639!
        Me.Line7.X1 = 0.08333334!
        Me.Line7.X2 = 7.415972!
        Me.Line7.Y1 = 0.4166667!
        Me.Line7.Y2 = 0.4166667!
        '
        'Line8
        '
        Me.Line8.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line8.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line8.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line8.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.08333334!
        Me.Line8.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.4583333!
        Me.Line8.Width = 7.332639!
        Me.Line8.X1 = 0.08333334!
        Me.Line8.X2 = 7.415972!
        Me.Line8.Y1 = 0.4583333!
        Me.Line8.Y2 = 0.4583333!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtID, Me.txtDescription, Me.Text11})
        Me.Detail.Height = 0.25!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtID
        '
        Me.txtID.DataField = "ProviderID"
        Me.txtID.Height = 0.2083333!
        Me.txtID.Left = 0.08333334!
        Me.txtID.Name = "txtID"
        Me.txtID.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtID.Tag = ""
        Me.txtID.Text = "ProviderID"
        Me.txtID.Top = 0.04166667!
        Me.txtID.Width = 1.041667!
        '
        'txtDescription
        '
        Me.txtDescription.DataField = "ProviderName"
        Me.txtDescription.Height = 0.2083333!
        Me.txtDescription.Left = 1.208333!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "ProviderName"
        Me.txtDescription.Top = 0.04166667!
        Me.txtDescription.Width = 3.916667!
        '
        'Text11
        '
        Me.Text11.DataField = "ScheduleCount"
        Me.Text11.Height = 0.2083333!
        Me.Text11.Left = 5.208333!
        Me.Text11.Name = "Text11"
        Me.Text11.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.Text11.Tag = ""
        Me.Text11.Text = "ScheduleCount"
        Me.Text11.Top = 0.04166667!
        Me.Text11.Width = 1.041667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Line16})
        Me.PageFooter.Height = 0.1979167!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.291!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.083!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 3.1667!
        '
        'Line16
        '
        Me.Line16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.083!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.0!
        Me.Line16.Width = 7.332972!
        Me.Line16.X1 = 0.083!
        Me.Line16.X2 = 7.415972!
        Me.Line16.Y1 = 0.0!
        Me.Line16.Y2 = 0.0!
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.BackColor = System.Drawing.Color.White
        Me.CriteriaHeader.CanGrow = False
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyID, Me.Label41, Me.txtChildID, Me.Label47, Me.Label48, Me.txtChildNameStart, Me.Label77, Me.txtChildNameStop, Me.Label81, Me.txtFamilyNameStart, Me.Label83, Me.Label85, Me.txtFamilyNameStop, Me.txtProviderStart, Me.Label89, Me.Label91, Me.txtProviderStop, Me.txtProviderID, Me.Label112, Me.Month_Label, Me.Year_Label, Me.Label99, Me.Label101, Me.Label102, Me.Label105, Me.Label106, Me.txtProgramID, Me.Label118, Me.Label115, Me.Label123, Me.Label125, Me.Label127, Me.txtTimeSheetIDStart, Me.Label15, Me.txtTimeSheetIDStop, Me.Label17, Me.Label21, Me.Label23, Me.Label131, Me.Label135, Me.Label133, Me.txtCountByProvider, Me.Label14, Me.Label26, Me.txtScheduleID, Me.Label28})
        Me.CriteriaHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.CriteriaHeader.Height = 2.541667!
        Me.CriteriaHeader.Name = "CriteriaHeader"
        Me.CriteriaHeader.Visible = False
        '
        'txtFamilyID
        '
        Me.txtFamilyID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 1.041667!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "=[Forms]![frptProviderPaymentRequest]![txtFamilyID]"
        Me.txtFamilyID.Top = 1.666667!
        Me.txtFamilyID.Width = 1.041667!
        '
        'Label41
        '
        Me.Label41.Height = 0.1666667!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.08333334!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Family ID:"
        Me.Label41.Top = 1.666667!
        Me.Label41.Width = 0.9166667!
        '
        'txtChildID
        '
        Me.txtChildID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 1.041667!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "=[Forms]![frptProviderPaymentRequest]![txtChildID]"
        Me.txtChildID.Top = 2.083333!
        Me.txtChildID.Width = 1.041667!
        '
        'Label47
        '
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.08333334!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Child ID:"
        Me.Label47.Top = 2.083333!
        Me.Label47.Width = 0.9166667!
        '
        'Label48
        '
        Me.Label48.Height = 0.1666667!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.08333334!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label48.Tag = ""
        Me.Label48.Text = "Division:"
        Me.Label48.Top = 0.625!
        Me.Label48.Width = 0.9166667!
        '
        'txtChildNameStart
        '
        Me.txtChildNameStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildNameStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildNameStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildNameStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildNameStart.Height = 0.1666667!
        Me.txtChildNameStart.Left = 1.041667!
        Me.txtChildNameStart.Name = "txtChildNameStart"
        Me.txtChildNameStart.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtChildNameStart.Tag = ""
        Me.txtChildNameStart.Text = "=[Forms]![frptProviderPaymentRequest]![txtChildNameStart]"
        Me.txtChildNameStart.Top = 2.291667!
        Me.txtChildNameStart.Width = 1.041667!
        '
        'Label77
        '
        Me.Label77.Height = 0.1666667!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.08333334!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label77.Tag = ""
        Me.Label77.Text = "Child Name:"
        Me.Label77.Top = 2.291667!
        Me.Label77.Width = 0.9166667!
        '
        'txtChildNameStop
        '
        Me.txtChildNameStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildNameStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildNameStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildNameStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildNameStop.Height = 0.1666667!
        Me.txtChildNameStop.Left = 2.333333!
        Me.txtChildNameStop.Name = "txtChildNameStop"
        Me.txtChildNameStop.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtChildNameStop.Tag = ""
        Me.txtChildNameStop.Text = "=[Forms]![frptProviderPaymentRequest]![txtChildNameStop]"
        Me.txtChildNameStop.Top = 2.291667!
        Me.txtChildNameStop.Width = 1.041667!
        '
        'Label81
        '
        Me.Label81.Height = 0.1666667!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 2.083333!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: center; ddo-char-set: 1"
        Me.Label81.Tag = ""
        Me.Label81.Text = "to:"
        Me.Label81.Top = 2.291667!
        Me.Label81.Width = 0.25!
        '
        'txtFamilyNameStart
        '
        Me.txtFamilyNameStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyNameStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyNameStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyNameStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyNameStart.Height = 0.1666667!
        Me.txtFamilyNameStart.Left = 1.041667!
        Me.txtFamilyNameStart.Name = "txtFamilyNameStart"
        Me.txtFamilyNameStart.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtFamilyNameStart.Tag = ""
        Me.txtFamilyNameStart.Text = "=[Forms]![frptProviderPaymentRequest]![txtFamilyNameStart]"
        Me.txtFamilyNameStart.Top = 1.875!
        Me.txtFamilyNameStart.Width = 1.041667!
        '
        'Label83
        '
        Me.Label83.Height = 0.1666667!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.08333334!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label83.Tag = ""
        Me.Label83.Text = "Family Name:"
        Me.Label83.Top = 1.875!
        Me.Label83.Width = 0.9166667!
        '
        'Label85
        '
        Me.Label85.Height = 0.1666667!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 2.083333!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: center; ddo-char-set: 1"
        Me.Label85.Tag = ""
        Me.Label85.Text = "to:"
        Me.Label85.Top = 1.875!
        Me.Label85.Width = 0.25!
        '
        'txtFamilyNameStop
        '
        Me.txtFamilyNameStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyNameStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyNameStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyNameStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyNameStop.Height = 0.1666667!
        Me.txtFamilyNameStop.Left = 2.333333!
        Me.txtFamilyNameStop.Name = "txtFamilyNameStop"
        Me.txtFamilyNameStop.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtFamilyNameStop.Tag = ""
        Me.txtFamilyNameStop.Text = "=[Forms]![frptProviderPaymentRequest]![txtFamilyNameStop]"
        Me.txtFamilyNameStop.Top = 1.875!
        Me.txtFamilyNameStop.Width = 1.041667!
        '
        'txtProviderStart
        '
        Me.txtProviderStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStart.Height = 0.1666667!
        Me.txtProviderStart.Left = 1.041667!
        Me.txtProviderStart.Name = "txtProviderStart"
        Me.txtProviderStart.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtProviderStart.Tag = ""
        Me.txtProviderStart.Text = "=[Forms]![frptProviderPaymentRequest]![txtProviderStart]"
        Me.txtProviderStart.Top = 1.458333!
        Me.txtProviderStart.Width = 1.041667!
        '
        'Label89
        '
        Me.Label89.Height = 0.1666667!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.08333334!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label89.Tag = ""
        Me.Label89.Text = "Provider:"
        Me.Label89.Top = 1.458333!
        Me.Label89.Width = 0.9166667!
        '
        'Label91
        '
        Me.Label91.Height = 0.1666667!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 2.083333!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: center; ddo-char-set: 1"
        Me.Label91.Tag = ""
        Me.Label91.Text = "to:"
        Me.Label91.Top = 1.458333!
        Me.Label91.Width = 0.2916667!
        '
        'txtProviderStop
        '
        Me.txtProviderStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStop.Height = 0.1666667!
        Me.txtProviderStop.Left = 2.333333!
        Me.txtProviderStop.Name = "txtProviderStop"
        Me.txtProviderStop.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtProviderStop.Tag = ""
        Me.txtProviderStop.Text = "=[Forms]![frptProviderPaymentRequest]![txtProviderStop]"
        Me.txtProviderStop.Top = 1.458333!
        Me.txtProviderStop.Width = 1.041667!
        '
        'txtProviderID
        '
        Me.txtProviderID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 1.041667!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "=[Forms]![frptProviderPaymentRequest]![txtProviderID]"
        Me.txtProviderID.Top = 1.25!
        Me.txtProviderID.Width = 1.041667!
        '
        'Label112
        '
        Me.Label112.Height = 0.1666667!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 0.08333334!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label112.Tag = ""
        Me.Label112.Text = "Provider ID:"
        Me.Label112.Top = 1.25!
        Me.Label112.Width = 0.9166667!
        '
        'Month_Label
        '
        Me.Month_Label.Height = 0.1666667!
        Me.Month_Label.HyperLink = Nothing
        Me.Month_Label.Left = 0.08333334!
        Me.Month_Label.Name = "Month_Label"
        Me.Month_Label.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Month_Label.Tag = ""
        Me.Month_Label.Text = "Month"
        Me.Month_Label.Top = 0.2083333!
        Me.Month_Label.Width = 0.4583333!
        '
        'Year_Label
        '
        Me.Year_Label.Height = 0.1666667!
        Me.Year_Label.HyperLink = Nothing
        Me.Year_Label.Left = 0.08333334!
        Me.Year_Label.Name = "Year_Label"
        Me.Year_Label.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Year_Label.Tag = ""
        Me.Year_Label.Text = "Year"
        Me.Year_Label.Top = 0.4166667!
        Me.Year_Label.Width = 0.4583333!
        '
        'Label99
        '
        Me.Label99.Height = 0.1666667!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 1.791667!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label99.Tag = ""
        Me.Label99.Text = "Month"
        Me.Label99.Top = 0.2083333!
        Me.Label99.Width = 0.4583333!
        '
        'Label101
        '
        Me.Label101.Height = 0.1666667!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 1.791667!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label101.Tag = ""
        Me.Label101.Text = "Year"
        Me.Label101.Top = 0.4166667!
        Me.Label101.Width = 0.4583333!
        '
        'Label102
        '
        Me.Label102.Height = 0.1666667!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 1.541667!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: center; ddo-char-set: 1"
        Me.Label102.Tag = ""
        Me.Label102.Text = "to:"
        Me.Label102.Top = 0.2916667!
        Me.Label102.Width = 0.25!
        '
        'Label105
        '
        Me.Label105.Height = 0.1666667!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.8645833!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label105.Tag = ""
        Me.Label105.Text = "Start"
        Me.Label105.Top = 0!
        Me.Label105.Width = 0.3854167!
        '
        'Label106
        '
        Me.Label106.Height = 0.1666667!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 2.572917!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label106.Tag = ""
        Me.Label106.Text = "Stop"
        Me.Label106.Top = 0!
        Me.Label106.Width = 0.3847222!
        '
        'txtProgramID
        '
        Me.txtProgramID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Height = 0.1666667!
        Me.txtProgramID.Left = 1.041667!
        Me.txtProgramID.Name = "txtProgramID"
        Me.txtProgramID.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtProgramID.Tag = ""
        Me.txtProgramID.Text = "=[Forms]![frptProviderPaymentRequest]![txtProgramID]"
        Me.txtProgramID.Top = 0.8333333!
        Me.txtProgramID.Width = 1.041667!
        '
        'Label118
        '
        Me.Label118.Height = 0.1666667!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 0.08333334!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label118.Tag = ""
        Me.Label118.Text = "Program ID:"
        Me.Label118.Top = 0.8333333!
        Me.Label118.Width = 0.9166667!
        '
        'Label115
        '
        Me.Label115.Height = 0.1666667!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 4.083333!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label115.Tag = ""
        Me.Label115.Text = "Provider Address:"
        Me.Label115.Top = 0.2076389!
        Me.Label115.Width = 0.9166667!
        '
        'Label123
        '
        Me.Label123.Height = 0.1666667!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 4.083333!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label123.Tag = ""
        Me.Label123.Text = "Variable Sched:"
        Me.Label123.Top = 0.8333333!
        Me.Label123.Width = 0.9166667!
        '
        'Label125
        '
        Me.Label125.Height = 0.1666667!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 4.083333!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label125.Tag = ""
        Me.Label125.Text = "Multiple Sites:"
        Me.Label125.Top = 0.625!
        Me.Label125.Width = 0.9166667!
        '
        'Label127
        '
        Me.Label127.Height = 0.1666667!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 4.083333!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Provider Type:"
        Me.Label127.Top = 0.4166667!
        Me.Label127.Width = 0.9159722!
        '
        'txtTimeSheetIDStart
        '
        Me.txtTimeSheetIDStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStart.Height = 0.1666667!
        Me.txtTimeSheetIDStart.Left = 5.208333!
        Me.txtTimeSheetIDStart.Name = "txtTimeSheetIDStart"
        Me.txtTimeSheetIDStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtTimeSheetIDStart.Tag = ""
        Me.txtTimeSheetIDStart.Text = "=[Forms]![frptProviderPaymentRequest]![txtTimeSheetIDStart]"
        Me.txtTimeSheetIDStart.Top = 1.75!
        Me.txtTimeSheetIDStart.Width = 0.5!
        '
        'Label15
        '
        Me.Label15.Height = 0.1666667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.708333!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Start ID:"
        Me.Label15.Top = 1.75!
        Me.Label15.Width = 0.4583333!
        '
        'txtTimeSheetIDStop
        '
        Me.txtTimeSheetIDStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStop.Height = 0.1666667!
        Me.txtTimeSheetIDStop.Left = 6.249306!
        Me.txtTimeSheetIDStop.Name = "txtTimeSheetIDStop"
        Me.txtTimeSheetIDStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtTimeSheetIDStop.Tag = ""
        Me.txtTimeSheetIDStop.Text = "=[Forms]![frptProviderPaymentRequest]![txtTimeSheetIDStop]"
        Me.txtTimeSheetIDStop.Top = 1.75!
        Me.txtTimeSheetIDStop.Width = 0.625!
        '
        'Label17
        '
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 5.749306!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Stop ID:"
        Me.Label17.Top = 1.75!
        Me.Label17.Width = 0.4576389!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.25!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Reprint "
        Me.Label21.Top = 1.75!
        Me.Label21.Width = 0.4166667!
        '
        'Label23
        '
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.25!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Generate ID/status entry"
        Me.Label23.Top = 1.458333!
        Me.Label23.Width = 1.260417!
        '
        'Label131
        '
        Me.Label131.Height = 0.1666667!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 4.083333!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label131.Tag = ""
        Me.Label131.Text = "Print previously invoiced schedules?"
        Me.Label131.Top = 1.145833!
        Me.Label131.Width = 1.875!
        '
        'Label135
        '
        Me.Label135.Height = 0.1666667!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 6.041667!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label135.Tag = ""
        Me.Label135.Text = "No"
        Me.Label135.Top = 1.145833!
        Me.Label135.Width = 0.2083333!
        '
        'Label133
        '
        Me.Label133.Height = 0.1666667!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 6.489583!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label133.Tag = ""
        Me.Label133.Text = "Yes"
        Me.Label133.Top = 1.145833!
        Me.Label133.Width = 0.25!
        '
        'txtCountByProvider
        '
        Me.txtCountByProvider.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCountByProvider.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCountByProvider.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCountByProvider.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCountByProvider.Height = 0.1666667!
        Me.txtCountByProvider.Left = 5.541667!
        Me.txtCountByProvider.Name = "txtCountByProvider"
        Me.txtCountByProvider.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtCountByProvider.Tag = "Source=FamilyID;DataType=19;Clear=-1"
        Me.txtCountByProvider.Text = "=[Forms]![frptProviderPaymentRequest_CountByProvider]![txtCountByProvider]"
        Me.txtCountByProvider.Top = 2.083333!
        Me.txtCountByProvider.Width = 0.3326389!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.083333!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "PPR Count by Provider:"
        Me.Label14.Top = 2.083333!
        Me.Label14.Width = 1.421528!
        '
        'Label26
        '
        Me.Label26.Height = 0.1666667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 5.916667!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label26.Tag = ""
        Me.Label26.Text = "or more"
        Me.Label26.Top = 2.083333!
        Me.Label26.Width = 0.4583333!
        '
        'txtScheduleID
        '
        Me.txtScheduleID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Height = 0.1666667!
        Me.txtScheduleID.Left = 1.041667!
        Me.txtScheduleID.Name = "txtScheduleID"
        Me.txtScheduleID.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtScheduleID.Tag = ""
        Me.txtScheduleID.Text = "=[Forms]![frptProviderPaymentRequest]![txtScheduleID]"
        Me.txtScheduleID.Top = 1.041667!
        Me.txtScheduleID.Width = 1.041667!
        '
        'Label28
        '
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.08333334!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Schedule ID:"
        Me.Label28.Top = 1.041667!
        Me.Label28.Width = 0.9166667!
        '
        'CriteriaFooter
        '
        Me.CriteriaFooter.Height = 0.0!
        Me.CriteriaFooter.Name = "CriteriaFooter"
        '
        'DetailLabelHeader
        '
        Me.DetailLabelHeader.BackColor = System.Drawing.Color.White
        Me.DetailLabelHeader.CanGrow = False
        Me.DetailLabelHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblID, Me.lblDescription, Me.Label10, Me.Line1})
        Me.DetailLabelHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.DetailLabelHeader.Height = 0.375!
        Me.DetailLabelHeader.Name = "DetailLabelHeader"
        '
        'lblID
        '
        Me.lblID.Height = 0.2916667!
        Me.lblID.HyperLink = Nothing
        Me.lblID.Left = 0.08333334!
        Me.lblID.Name = "lblID"
        Me.lblID.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblID.Tag = ""
        Me.lblID.Text = "Provider ID"
        Me.lblID.Top = 0.08333335!
        Me.lblID.Width = 1.041667!
        '
        'lblDescription
        '
        Me.lblDescription.Height = 0.2916667!
        Me.lblDescription.HyperLink = Nothing
        Me.lblDescription.Left = 1.208333!
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblDescription.Tag = ""
        Me.lblDescription.Text = "Provider Name"
        Me.lblDescription.Top = 0.08333335!
        Me.lblDescription.Width = 3.916667!
        '
        'Label10
        '
        Me.Label10.Height = 0.2916667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.208333!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Count"
        Me.Label10.Top = 0.08333335!
        Me.Label10.Width = 1.041667!
        '
        'DetailLabelFooter
        '
        Me.DetailLabelFooter.Height = 0.0!
        Me.DetailLabelFooter.Name = "DetailLabelFooter"
        '
        'Line1
        '
        Me.Line1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line1.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.083!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 7.333!
        Me.Line1.X1 = 0.083!
        Me.Line1.X2 = 7.416!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'ProviderPaymentRequestReport_CountByProvider
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        GrapeCity_ActiveReports_Data_OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        GrapeCity_ActiveReports_Data_OleDBDataSource1.SQL = "Select * f" &
    "rom [qrptProviderPaymentRequest_CountByProvider]"
        Me.DataSource = GrapeCity_ActiveReports_Data_OleDBDataSource1
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.DetailLabelHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.DetailLabelFooter)
        Me.Sections.Add(Me.CriteriaFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildNameStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildNameStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyNameStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyNameStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Month_Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Year_Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeSheetIDStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeSheetIDStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCountByProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents txtID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildNameStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildNameStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyNameStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyNameStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProviderStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label112 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Month_Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Year_Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label118 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label115 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtTimeSheetIDStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtTimeSheetIDStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label135 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label133 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtCountByProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CriteriaFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DetailLabelHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DetailLabelFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents lblID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDescription As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
