<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class VoucherHistoryReport_Criteria
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(VoucherHistoryReport_Criteria))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtVoucherDateStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVoucherDateStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVoucherNoStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVoucherNoStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBatchNoStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBatchNoStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtServStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtServDateStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPayeeStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPayeeStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFiscalYearStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFiscalYearStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCheckNoStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCheckNoStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialistID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtControlNoStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtControlNoStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtVoucherDateStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherDateStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherNoStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherNoStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchNoStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchNoStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServDateStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayeeStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayeeStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiscalYearStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiscalYearStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckNoStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckNoStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtControlNoStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtControlNoStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtVoucherDateStart, Me.Label27, Me.Label28, Me.txtVoucherDateStop, Me.txtProgramID, Me.Label39, Me.txtFamilyID, Me.Label41, Me.txtVoucherNoStart, Me.Label43, Me.Label44, Me.txtVoucherNoStop, Me.txtChildID, Me.Label47, Me.txtBatchNoStart, Me.Label49, Me.Label50, Me.txtBatchNoStop, Me.txtProviderID, Me.Label54, Me.Label37, Me.txtServStartDate, Me.Label67, Me.Label68, Me.txtServDateStop, Me.Label48, Me.txtPayeeStart, Me.Label71, Me.Label72, Me.txtPayeeStop, Me.Label3, Me.txtFiscalYearStart, Me.Label5, Me.Label6, Me.txtFiscalYearStop, Me.txtCheckNoStart, Me.Label9, Me.Label10, Me.txtCheckNoStop, Me.txtSpecialistID, Me.Label13, Me.txtControlNoStart, Me.Label21, Me.Label22, Me.txtControlNoStop, Me.Text16, Me.Label17})
        Me.Detail1.Height = 1.333333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtVoucherDateStart
        '
        Me.txtVoucherDateStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStart.Height = 0.1666667!
        Me.txtVoucherDateStart.Left = 7.53125!
        Me.txtVoucherDateStart.Name = "txtVoucherDateStart"
        Me.txtVoucherDateStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtVoucherDateStart.Tag = "SourceCriteria=VoucherDateStart;DataType=8"
        Me.txtVoucherDateStart.Text = "=[Forms]![frptVoucherHistory]![txtVoucherDateStart]"
        Me.txtVoucherDateStart.Top = 0.5!
        Me.txtVoucherDateStart.Width = 0.8333333!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 6.6875!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Voucher Date:"
        Me.Label27.Top = 0.5!
        Me.Label27.Width = 0.8020833!
        '
        'Label28
        '
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 8.385417!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" &
    "al; text-align: center"
        Me.Label28.Tag = ""
        Me.Label28.Text = "to:"
        Me.Label28.Top = 0.5!
        Me.Label28.Width = 0.25!
        '
        'txtVoucherDateStop
        '
        Me.txtVoucherDateStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherDateStop.Height = 0.1666667!
        Me.txtVoucherDateStop.Left = 8.635417!
        Me.txtVoucherDateStop.Name = "txtVoucherDateStop"
        Me.txtVoucherDateStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtVoucherDateStop.Tag = "SourceCriteria=VoucherDateStop;DataType=8"
        Me.txtVoucherDateStop.Text = "=[Forms]![frptVoucherHistory]![txtVoucherDateStop]"
        Me.txtVoucherDateStop.Top = 0.5!
        Me.txtVoucherDateStop.Width = 0.8333333!
        '
        'txtProgramID
        '
        Me.txtProgramID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Height = 0.1666667!
        Me.txtProgramID.Left = 0.9479167!
        Me.txtProgramID.Name = "txtProgramID"
        Me.txtProgramID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtProgramID.Tag = "SourceCriteria=ProgramID;DataType=19"
        Me.txtProgramID.Text = "=[Forms]![frptVoucherHistory]![txtProgramID]"
        Me.txtProgramID.Top = 0.9166667!
        Me.txtProgramID.Width = 2.458333!
        '
        'Label39
        '
        Me.Label39.Height = 0.1666667!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.04166667!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Program ID:"
        Me.Label39.Top = 0.9166667!
        Me.Label39.Width = 0.8645833!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 0.9479167!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = "SourceCriteria=FamilyID;DataType=19"
        Me.txtFamilyID.Text = "=[Forms]![frptVoucherHistory]![txtFamilyID]"
        Me.txtFamilyID.Top = 1.125!
        Me.txtFamilyID.Width = 2.458333!
        '
        'Label41
        '
        Me.Label41.Height = 0.1666667!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.04166667!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Family ID:"
        Me.Label41.Top = 1.125!
        Me.Label41.Width = 0.8645833!
        '
        'txtVoucherNoStart
        '
        Me.txtVoucherNoStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherNoStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherNoStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherNoStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherNoStart.Height = 0.1666667!
        Me.txtVoucherNoStart.Left = 4.5!
        Me.txtVoucherNoStart.Name = "txtVoucherNoStart"
        Me.txtVoucherNoStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtVoucherNoStart.Tag = "SourceCriteria=VoucherIDStart;DataType=19"
        Me.txtVoucherNoStart.Text = "=[Forms]![frptVoucherHistory]![txtVoucherNoStart]"
        Me.txtVoucherNoStart.Top = 1.125!
        Me.txtVoucherNoStart.Width = 0.8333333!
        '
        'Label43
        '
        Me.Label43.Height = 0.1666667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 3.666667!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Voucher No:"
        Me.Label43.Top = 1.125!
        Me.Label43.Width = 0.7916667!
        '
        'Label44
        '
        Me.Label44.Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 5.333333!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" &
    "al; text-align: center"
        Me.Label44.Tag = ""
        Me.Label44.Text = "to:"
        Me.Label44.Top = 1.125!
        Me.Label44.Width = 0.25!
        '
        'txtVoucherNoStop
        '
        Me.txtVoucherNoStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherNoStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherNoStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherNoStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtVoucherNoStop.Height = 0.1666667!
        Me.txtVoucherNoStop.Left = 5.583333!
        Me.txtVoucherNoStop.Name = "txtVoucherNoStop"
        Me.txtVoucherNoStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtVoucherNoStop.Tag = "SourceCriteria=VoucherIDStop;DataType=19"
        Me.txtVoucherNoStop.Text = "=[Forms]![frptVoucherHistory]![txtVoucherNoStop]"
        Me.txtVoucherNoStop.Top = 1.125!
        Me.txtVoucherNoStop.Width = 0.8333333!
        '
        'txtChildID
        '
        Me.txtChildID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 4.5!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtChildID.Tag = "SourceCriteria=ChildID;DataType=19"
        Me.txtChildID.Text = "=[Forms]![frptVoucherHistory]![txtChildID]"
        Me.txtChildID.Top = 0.2916667!
        Me.txtChildID.Width = 0.8333333!
        '
        'Label47
        '
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 3.666667!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Child ID:"
        Me.Label47.Top = 0.2916667!
        Me.Label47.Width = 0.7916667!
        '
        'txtBatchNoStart
        '
        Me.txtBatchNoStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBatchNoStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBatchNoStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBatchNoStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBatchNoStart.Height = 0.1666667!
        Me.txtBatchNoStart.Left = 4.5!
        Me.txtBatchNoStart.Name = "txtBatchNoStart"
        Me.txtBatchNoStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtBatchNoStart.Tag = "SourceCriteria=BatchIDStart;DataType=19"
        Me.txtBatchNoStart.Text = "=[Forms]![frptVoucherHistory]![txtBatchNoStart]"
        Me.txtBatchNoStart.Top = 0.9166667!
        Me.txtBatchNoStart.Width = 0.8333333!
        '
        'Label49
        '
        Me.Label49.Height = 0.1666667!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 3.666667!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Batch No:"
        Me.Label49.Top = 0.9166667!
        Me.Label49.Width = 0.7916667!
        '
        'Label50
        '
        Me.Label50.Height = 0.1666667!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 5.333333!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" &
    "al; text-align: center"
        Me.Label50.Tag = ""
        Me.Label50.Text = "to:"
        Me.Label50.Top = 0.9166667!
        Me.Label50.Width = 0.25!
        '
        'txtBatchNoStop
        '
        Me.txtBatchNoStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBatchNoStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBatchNoStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBatchNoStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBatchNoStop.Height = 0.1666667!
        Me.txtBatchNoStop.Left = 5.583333!
        Me.txtBatchNoStop.Name = "txtBatchNoStop"
        Me.txtBatchNoStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtBatchNoStop.Tag = "SourceCriteria=BatchIDStop;DataType=19"
        Me.txtBatchNoStop.Text = "=[Forms]![frptVoucherHistory]![txtBatchNoStop]"
        Me.txtBatchNoStop.Top = 0.9166667!
        Me.txtBatchNoStop.Width = 0.8333333!
        '
        'txtProviderID
        '
        Me.txtProviderID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 0.9479167!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtProviderID.Tag = "SourceCriteria=ProviderID;DataType=19"
        Me.txtProviderID.Text = "=[Forms]![frptVoucherHistory]![txtProviderID]"
        Me.txtProviderID.Top = 0.2916667!
        Me.txtProviderID.Width = 2.458333!
        '
        'Label54
        '
        Me.Label54.Height = 0.1666667!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.04166667!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Provider ID:"
        Me.Label54.Top = 0.2916667!
        Me.Label54.Width = 0.8645833!
        '
        'Label37
        '
        Me.Label37.Height = 0.1666667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 3.666667!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Payment Type:"
        Me.Label37.Top = 0.08333334!
        Me.Label37.Width = 0.78125!
        '
        'txtServStartDate
        '
        Me.txtServStartDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServStartDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServStartDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServStartDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServStartDate.Height = 0.1666667!
        Me.txtServStartDate.Left = 7.53125!
        Me.txtServStartDate.Name = "txtServStartDate"
        Me.txtServStartDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtServStartDate.Tag = "SourceCriteria=ServDateStart;DataType=8"
        Me.txtServStartDate.Text = "=[Forms]![frptVoucherHistory]![txtServStartDate]"
        Me.txtServStartDate.Top = 0.7083333!
        Me.txtServStartDate.Width = 0.8333333!
        '
        'Label67
        '
        Me.Label67.Height = 0.1666667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 6.6875!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Service Date:"
        Me.Label67.Top = 0.7083333!
        Me.Label67.Width = 0.8020833!
        '
        'Label68
        '
        Me.Label68.Height = 0.1666667!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 8.385417!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" &
    "al; text-align: center"
        Me.Label68.Tag = ""
        Me.Label68.Text = "to:"
        Me.Label68.Top = 0.7083333!
        Me.Label68.Width = 0.25!
        '
        'txtServDateStop
        '
        Me.txtServDateStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServDateStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServDateStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServDateStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServDateStop.Height = 0.1666667!
        Me.txtServDateStop.Left = 8.635417!
        Me.txtServDateStop.Name = "txtServDateStop"
        Me.txtServDateStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtServDateStop.Tag = "SourceCriteria=ServDateStop;DataType=8"
        Me.txtServDateStop.Text = "=[Forms]![frptVoucherHistory]![txtServStopDate]"
        Me.txtServDateStop.Top = 0.7083333!
        Me.txtServDateStop.Width = 0.8333333!
        '
        'Label48
        '
        Me.Label48.Height = 0.1666667!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.04166667!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label48.Tag = ""
        Me.Label48.Text = "Division:"
        Me.Label48.Top = 0.08333334!
        Me.Label48.Width = 0.8645833!
        '
        'txtPayeeStart
        '
        Me.txtPayeeStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPayeeStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPayeeStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPayeeStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPayeeStart.Height = 0.1666667!
        Me.txtPayeeStart.Left = 4.5!
        Me.txtPayeeStart.Name = "txtPayeeStart"
        Me.txtPayeeStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtPayeeStart.Tag = "SourceCriteria=PayeeStart;DataType=10"
        Me.txtPayeeStart.Text = "=[Forms]![frptVoucherHistory]![txtPayeeStart]"
        Me.txtPayeeStart.Top = 0.7083333!
        Me.txtPayeeStart.Width = 0.8333333!
        '
        'Label71
        '
        Me.Label71.Height = 0.1666667!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 3.666667!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Payee:"
        Me.Label71.Top = 0.7083333!
        Me.Label71.Width = 0.7916667!
        '
        'Label72
        '
        Me.Label72.Height = 0.1666667!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 5.333333!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" &
    "al; text-align: center"
        Me.Label72.Tag = ""
        Me.Label72.Text = "to:"
        Me.Label72.Top = 0.7083333!
        Me.Label72.Width = 0.25!
        '
        'txtPayeeStop
        '
        Me.txtPayeeStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPayeeStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPayeeStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPayeeStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPayeeStop.Height = 0.1666667!
        Me.txtPayeeStop.Left = 5.583333!
        Me.txtPayeeStop.Name = "txtPayeeStop"
        Me.txtPayeeStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtPayeeStop.Tag = "SourceCriteria=PayeeStop;DataType=10"
        Me.txtPayeeStop.Text = "=[Forms]![frptVoucherHistory]![txtPayeeStop]"
        Me.txtPayeeStop.Top = 0.7083333!
        Me.txtPayeeStop.Width = 0.8333333!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.04166667!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Provider Type:"
        Me.Label3.Top = 0.5!
        Me.Label3.Width = 0.8645833!
        '
        'txtFiscalYearStart
        '
        Me.txtFiscalYearStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStart.Height = 0.1666667!
        Me.txtFiscalYearStart.Left = 7.53125!
        Me.txtFiscalYearStart.Name = "txtFiscalYearStart"
        Me.txtFiscalYearStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFiscalYearStart.Tag = "SourceCriteria=VoucherDateStart;DataType=8"
        Me.txtFiscalYearStart.Text = "=[Forms]![frptVoucherHistory]![txtFiscalStartDate]"
        Me.txtFiscalYearStart.Top = 0.2916667!
        Me.txtFiscalYearStart.Width = 0.8333333!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.6875!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Fiscal Year:"
        Me.Label5.Top = 0.2916667!
        Me.Label5.Width = 0.8020833!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 8.385417!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" &
    "al; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "to:"
        Me.Label6.Top = 0.2916667!
        Me.Label6.Width = 0.25!
        '
        'txtFiscalYearStop
        '
        Me.txtFiscalYearStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFiscalYearStop.Height = 0.1666667!
        Me.txtFiscalYearStop.Left = 8.635417!
        Me.txtFiscalYearStop.Name = "txtFiscalYearStop"
        Me.txtFiscalYearStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtFiscalYearStop.Tag = "SourceCriteria=VoucherDateStop;DataType=8"
        Me.txtFiscalYearStop.Text = "=[Forms]![frptVoucherHistory]![txtFiscalStopDate]"
        Me.txtFiscalYearStop.Top = 0.2916667!
        Me.txtFiscalYearStop.Width = 0.8333333!
        '
        'txtCheckNoStart
        '
        Me.txtCheckNoStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCheckNoStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCheckNoStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCheckNoStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCheckNoStart.Height = 0.1666667!
        Me.txtCheckNoStart.Left = 7.540972!
        Me.txtCheckNoStart.Name = "txtCheckNoStart"
        Me.txtCheckNoStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtCheckNoStart.Tag = "SourceCriteria=VoucherIDStart;DataType=19"
        Me.txtCheckNoStart.Text = "=[Forms]![frptVoucherHistory]![txtCheckStart]"
        Me.txtCheckNoStart.Top = 0.08333334!
        Me.txtCheckNoStart.Width = 0.8326389!
        '
        'Label9
        '
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 6.6875!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Check No:"
        Me.Label9.Top = 0.08333334!
        Me.Label9.Width = 0.8020833!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 8.384722!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" &
    "al; text-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "to:"
        Me.Label10.Top = 0.08333334!
        Me.Label10.Width = 0.25!
        '
        'txtCheckNoStop
        '
        Me.txtCheckNoStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCheckNoStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCheckNoStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCheckNoStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCheckNoStop.Height = 0.1666667!
        Me.txtCheckNoStop.Left = 8.635417!
        Me.txtCheckNoStop.Name = "txtCheckNoStop"
        Me.txtCheckNoStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtCheckNoStop.Tag = "SourceCriteria=VoucherIDStop;DataType=19"
        Me.txtCheckNoStop.Text = "=[Forms]![frptVoucherHistory]![txtCheckStop]"
        Me.txtCheckNoStop.Top = 0.08333334!
        Me.txtCheckNoStop.Width = 0.8430555!
        '
        'txtSpecialistID
        '
        Me.txtSpecialistID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistID.Height = 0.1666667!
        Me.txtSpecialistID.Left = 4.5!
        Me.txtSpecialistID.Name = "txtSpecialistID"
        Me.txtSpecialistID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtSpecialistID.Tag = "SourceCriteria=SpecialistID;DataType=19"
        Me.txtSpecialistID.Text = "=[Forms]![frptVoucherHistory]![txtSpecialistID]"
        Me.txtSpecialistID.Top = 0.5!
        Me.txtSpecialistID.Width = 0.8333333!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.666667!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Specialist ID:"
        Me.Label13.Top = 0.5!
        Me.Label13.Width = 0.7916667!
        '
        'txtControlNoStart
        '
        Me.txtControlNoStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStart.Height = 0.1666667!
        Me.txtControlNoStart.Left = 7.540972!
        Me.txtControlNoStart.Name = "txtControlNoStart"
        Me.txtControlNoStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtControlNoStart.Tag = "SourceCriteria=ControlNoStart;DataType=8"
        Me.txtControlNoStart.Text = "=[Forms]![frptVoucherHistory]![txtControlNoStart]"
        Me.txtControlNoStart.Top = 0.9166667!
        Me.txtControlNoStart.Width = 0.8326389!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 6.6875!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Control No:"
        Me.Label21.Top = 0.9166667!
        Me.Label21.Width = 0.8020833!
        '
        'Label22
        '
        Me.Label22.Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 8.385417!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" &
    "al; text-align: center"
        Me.Label22.Tag = ""
        Me.Label22.Text = "to:"
        Me.Label22.Top = 0.9166667!
        Me.Label22.Width = 0.25!
        '
        'txtControlNoStop
        '
        Me.txtControlNoStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtControlNoStop.Height = 0.1666667!
        Me.txtControlNoStop.Left = 8.635417!
        Me.txtControlNoStop.Name = "txtControlNoStop"
        Me.txtControlNoStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtControlNoStop.Tag = "SourceCriteria=ControlNoStop;DataType=8"
        Me.txtControlNoStop.Text = "=[Forms]![frptVoucherHistory]![txtControlNoStop]"
        Me.txtControlNoStop.Top = 0.9166667!
        Me.txtControlNoStop.Width = 0.8333333!
        '
        'Text16
        '
        Me.Text16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text16.Height = 0.1666667!
        Me.Text16.Left = 0.9583333!
        Me.Text16.Name = "Text16"
        Me.Text16.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Text16.Tag = "SourceCriteria=ProgramID;DataType=19"
        Me.Text16.Text = "=[Forms]![frptVoucherHistory]![cmbProgramGroupID].[Column](1)"
        Me.Text16.Top = 0.7083333!
        Me.Text16.Width = 2.458333!
        '
        'Label17
        '
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.04166667!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: #666699; color: #FFFF99; font-family: Microsoft Sans Serif; fon" &
    "t-size: 8pt; font-weight: bold; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Program Group:"
        Me.Label17.Top = 0.7083333!
        Me.Label17.Width = 0.8645833!
        '
        'VoucherHistoryReport_Criteria
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.0!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "He" &
            "ading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtVoucherDateStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherDateStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherNoStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherNoStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchNoStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchNoStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServDateStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayeeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayeeStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiscalYearStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiscalYearStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckNoStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckNoStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtControlNoStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtControlNoStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents txtVoucherDateStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtVoucherDateStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtVoucherNoStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtVoucherNoStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtBatchNoStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtBatchNoStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtServStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtServDateStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtPayeeStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtPayeeStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFiscalYearStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFiscalYearStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCheckNoStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtCheckNoStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSpecialistID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtControlNoStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtControlNoStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
