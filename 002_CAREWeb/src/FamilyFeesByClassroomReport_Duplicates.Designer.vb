<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyFeesByClassroomReport_Duplicates
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyFeesByClassroomReport_Duplicates))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.InvoiceID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TransactionTypeID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TransactionRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TotalUnits = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AdjustmentTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text51 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text52 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text58 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Text25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.UnadjustedReportTotalHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.UnAdjustedReportTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.UnadjustedReportTotalFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtAdjustmentTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAdjustedGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ParentNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text53 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line56 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ParentNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildInfo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line57 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionTypeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdjustmentTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnAdjustedReportTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdjustmentTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdjustedGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProgramID, Me.InvoiceID, Me.FamilyID, Me.TransactionTypeID, Me.TransactionRate, Me.RateType, Me.TotalUnits, Me.Total, Me.AdjustmentTotal, Me.Text51, Me.Text52, Me.Text58})
        Me.Detail1.Height = 0.2291667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramCode"
        Me.ProgramID.Height = 0.1875!
        Me.ProgramID.Left = 0.5368056!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.ProgramID.Tag = ""
        Me.ProgramID.Text = "ProgramCode"
        Me.ProgramID.Top = 0.0!
        Me.ProgramID.Width = 0.5!
        '
        'InvoiceID
        '
        Me.InvoiceID.DataField = "InvoiceID"
        Me.InvoiceID.Height = 0.1875!
        Me.InvoiceID.Left = 3.583333!
        Me.InvoiceID.Name = "InvoiceID"
        Me.InvoiceID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.InvoiceID.Tag = ""
        Me.InvoiceID.Text = "InvoiceID"
        Me.InvoiceID.Top = 0.0!
        Me.InvoiceID.Width = 0.375!
        '
        'FamilyID
        '
        Me.FamilyID.DataField = "FamilyID"
        Me.FamilyID.Height = 0.1875!
        Me.FamilyID.Left = 0.04166667!
        Me.FamilyID.Name = "FamilyID"
        Me.FamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.FamilyID.Tag = ""
        Me.FamilyID.Text = "FamilyID"
        Me.FamilyID.Top = 0.0!
        Me.FamilyID.Visible = False
        Me.FamilyID.Width = 0.4583333!
        '
        'TransactionTypeID
        '
        Me.TransactionTypeID.DataField = "TransactionType"
        Me.TransactionTypeID.Height = 0.1875!
        Me.TransactionTypeID.Left = 4.625!
        Me.TransactionTypeID.Name = "TransactionTypeID"
        Me.TransactionTypeID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TransactionTypeID.Tag = ""
        Me.TransactionTypeID.Text = "TransactionType"
        Me.TransactionTypeID.Top = 0.0!
        Me.TransactionTypeID.Width = 0.5!
        '
        'TransactionRate
        '
        Me.TransactionRate.DataField = "TransactionRate"
        Me.TransactionRate.Height = 0.1875!
        Me.TransactionRate.Left = 5.166667!
        Me.TransactionRate.Name = "TransactionRate"
        Me.TransactionRate.OutputFormat = resources.GetString("TransactionRate.OutputFormat")
        Me.TransactionRate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TransactionRate.Tag = ""
        Me.TransactionRate.Text = "TransactionRate"
        Me.TransactionRate.Top = 0.0!
        Me.TransactionRate.Width = 0.5833333!
        '
        'RateType
        '
        Me.RateType.DataField = "RateType"
        Me.RateType.Height = 0.1875!
        Me.RateType.Left = 5.791667!
        Me.RateType.Name = "RateType"
        Me.RateType.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.RateType.Tag = ""
        Me.RateType.Text = "RateType"
        Me.RateType.Top = 0.0!
        Me.RateType.Width = 0.5833333!
        '
        'TotalUnits
        '
        Me.TotalUnits.DataField = "TotalUnits"
        Me.TotalUnits.Height = 0.1875!
        Me.TotalUnits.Left = 6.416667!
        Me.TotalUnits.Name = "TotalUnits"
        Me.TotalUnits.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.TotalUnits.Tag = ""
        Me.TotalUnits.Text = "TotalUnits"
        Me.TotalUnits.Top = 0.0!
        Me.TotalUnits.Width = 0.5833333!
        '
        'Total
        '
        Me.Total.DataField = "Total"
        Me.Total.Height = 0.1875!
        Me.Total.Left = 7.041667!
        Me.Total.Name = "Total"
        Me.Total.OutputFormat = resources.GetString("Total.OutputFormat")
        Me.Total.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Total.Tag = ""
        Me.Total.Text = "Total"
        Me.Total.Top = 0.0!
        Me.Total.Width = 0.5833333!
        '
        'AdjustmentTotal
        '
        Me.AdjustmentTotal.DataField = "AdjustmentTotal"
        Me.AdjustmentTotal.Height = 0.1875!
        Me.AdjustmentTotal.Left = 7.666667!
        Me.AdjustmentTotal.Name = "AdjustmentTotal"
        Me.AdjustmentTotal.OutputFormat = resources.GetString("AdjustmentTotal.OutputFormat")
        Me.AdjustmentTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.AdjustmentTotal.Tag = ""
        Me.AdjustmentTotal.Text = "AdjustmentTotal"
        Me.AdjustmentTotal.Top = 0.0!
        Me.AdjustmentTotal.Width = 0.625!
        '
        'Text51
        '
        Me.Text51.DataField = "ProviderName"
        Me.Text51.Height = 0.1875!
        Me.Text51.Left = 1.083333!
        Me.Text51.Name = "Text51"
        Me.Text51.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Text51.Tag = ""
        Me.Text51.Text = "ProviderName"
        Me.Text51.Top = 0.0!
        Me.Text51.Width = 1.208333!
        '
        'Text52
        '
        Me.Text52.DataField = "ClassName"
        Me.Text52.Height = 0.1875!
        Me.Text52.Left = 2.333333!
        Me.Text52.Name = "Text52"
        Me.Text52.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Text52.Tag = ""
        Me.Text52.Text = "ClassName"
        Me.Text52.Top = 0.0!
        Me.Text52.Width = 1.208333!
        '
        'Text58
        '
        Me.Text58.DataField = "InvoiceDate"
        Me.Text58.Height = 0.1875!
        Me.Text58.Left = 4.0!
        Me.Text58.Name = "Text58"
        Me.Text58.OutputFormat = resources.GetString("Text58.OutputFormat")
        Me.Text58.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Text58.Tag = ""
        Me.Text58.Text = "InvoiceDate"
        Me.Text58.Top = 0.0!
        Me.Text58.Width = 0.5833333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text25, Me.Text26, Me.Label11})
        Me.PageFooter.Height = 0.3753!
        Me.PageFooter.Name = "PageFooter"
        '
        'Text25
        '
        Me.Text25.Height = 0.2083333!
        Me.Text25.Left = 0.04166667!
        Me.Text25.Name = "Text25"
        Me.Text25.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " & _
    "font-weight: normal; text-align: left"
        Me.Text25.Tag = ""
        Me.Text25.Text = "=Now()"
        Me.Text25.Top = 0.1666667!
        Me.Text25.Width = 3.166667!
        '
        'Text26
        '
        Me.Text26.Height = 0.2083333!
        Me.Text26.Left = 5.833333!
        Me.Text26.Name = "Text26"
        Me.Text26.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " & _
    "font-weight: normal; text-align: right"
        Me.Text26.Tag = ""
        Me.Text26.Text = "=""Page "" & [Page] & "" of "" & [Pages]"
        Me.Text26.Top = 0.1666667!
        Me.Text26.Width = 3.103667!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'UnadjustedReportTotalHeader
        '
        Me.UnadjustedReportTotalHeader.BackColor = System.Drawing.Color.White
        Me.UnadjustedReportTotalHeader.CanGrow = False
        Me.UnadjustedReportTotalHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.UnAdjustedReportTotal, Me.Label30, Me.Label31, Me.Text37, Me.Text38, Me.Text40, Me.Text44, Me.Text45, Me.Text41, Me.Text42, Me.Text43, Me.Text47, Me.Line48, Me.Label54, Me.Label55, Me.Label60})
        Me.UnadjustedReportTotalHeader.DataField = "UnadjustedReportTotal"
        Me.UnadjustedReportTotalHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.UnadjustedReportTotalHeader.Height = 0.875!
        Me.UnadjustedReportTotalHeader.Name = "UnadjustedReportTotalHeader"
        '
        'UnAdjustedReportTotal
        '
        Me.UnAdjustedReportTotal.DataField = "UnAdjustedReportTotal"
        Me.UnAdjustedReportTotal.Height = 0.2291667!
        Me.UnAdjustedReportTotal.Left = 7.666667!
        Me.UnAdjustedReportTotal.Name = "UnAdjustedReportTotal"
        Me.UnAdjustedReportTotal.OutputFormat = resources.GetString("UnAdjustedReportTotal.OutputFormat")
        Me.UnAdjustedReportTotal.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; t" & _
    "ext-align: right"
        Me.UnAdjustedReportTotal.Tag = ""
        Me.UnAdjustedReportTotal.Text = "UnAdjustedReportTotal"
        Me.UnAdjustedReportTotal.Top = 0.04166667!
        Me.UnAdjustedReportTotal.Width = 1.270333!
        '
        'Label30
        '
        Me.Label30.Height = 0.2291667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 5.916667!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; t" & _
    "ext-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Unadjusted Grand Total:"
        Me.Label30.Top = 0.04166667!
        Me.Label30.Width = 1.708333!
        '
        'Label31
        '
        Me.Label31.Height = 0.2291667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.08333334!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; t" & _
    "ext-align: left"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Duplicate Entries:"
        Me.Label31.Top = 0.3333333!
        Me.Label31.Width = 1.708333!
        '
        'Text37
        '
        Me.Text37.Height = 0.1875!
        Me.Text37.HyperLink = Nothing
        Me.Text37.Left = 0.5416667!
        Me.Text37.Name = "Text37"
        Me.Text37.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.Text37.Tag = ""
        Me.Text37.Text = "Program"
        Me.Text37.Top = 0.6666667!
        Me.Text37.Width = 0.4791667!
        '
        'Text38
        '
        Me.Text38.Height = 0.1875!
        Me.Text38.HyperLink = Nothing
        Me.Text38.Left = 3.583333!
        Me.Text38.Name = "Text38"
        Me.Text38.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.Text38.Tag = ""
        Me.Text38.Text = "Inv. ID"
        Me.Text38.Top = 0.6666667!
        Me.Text38.Width = 0.375!
        '
        'Text40
        '
        Me.Text40.Height = 0.1875!
        Me.Text40.HyperLink = Nothing
        Me.Text40.Left = 0.04166667!
        Me.Text40.Name = "Text40"
        Me.Text40.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.Text40.Tag = ""
        Me.Text40.Text = "FamilyID"
        Me.Text40.Top = 0.6666667!
        Me.Text40.Visible = False
        Me.Text40.Width = 0.4583333!
        '
        'Text44
        '
        Me.Text44.Height = 0.1875!
        Me.Text44.HyperLink = Nothing
        Me.Text44.Left = 6.416667!
        Me.Text44.Name = "Text44"
        Me.Text44.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.Text44.Tag = ""
        Me.Text44.Text = "Units"
        Me.Text44.Top = 0.6666667!
        Me.Text44.Width = 0.5833333!
        '
        'Text45
        '
        Me.Text45.Height = 0.1875!
        Me.Text45.HyperLink = Nothing
        Me.Text45.Left = 7.041667!
        Me.Text45.Name = "Text45"
        Me.Text45.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.Text45.Tag = ""
        Me.Text45.Text = "Total"
        Me.Text45.Top = 0.6666667!
        Me.Text45.Width = 0.5833333!
        '
        'Text41
        '
        Me.Text41.Height = 0.3541667!
        Me.Text41.HyperLink = Nothing
        Me.Text41.Left = 4.625!
        Me.Text41.Name = "Text41"
        Me.Text41.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.Text41.Tag = ""
        Me.Text41.Text = "Trans." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type"
        Me.Text41.Top = 0.5!
        Me.Text41.Width = 0.5!
        '
        'Text42
        '
        Me.Text42.Height = 0.1875!
        Me.Text42.HyperLink = Nothing
        Me.Text42.Left = 5.166667!
        Me.Text42.Name = "Text42"
        Me.Text42.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.Text42.Tag = ""
        Me.Text42.Text = "Rate"
        Me.Text42.Top = 0.6666667!
        Me.Text42.Width = 0.5833333!
        '
        'Text43
        '
        Me.Text43.Height = 0.1875!
        Me.Text43.HyperLink = Nothing
        Me.Text43.Left = 5.791667!
        Me.Text43.Name = "Text43"
        Me.Text43.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.Text43.Tag = ""
        Me.Text43.Text = "Rate Type"
        Me.Text43.Top = 0.6666667!
        Me.Text43.Width = 0.5833333!
        '
        'Text47
        '
        Me.Text47.Height = 0.3333333!
        Me.Text47.HyperLink = Nothing
        Me.Text47.Left = 7.666667!
        Me.Text47.Name = "Text47"
        Me.Text47.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.Text47.Tag = ""
        Me.Text47.Text = "AdjustmentTotal"
        Me.Text47.Top = 0.5416667!
        Me.Text47.Width = 0.625!
        '
        'Line48
        '
        Me.Line48.Height = 0.0!
        Me.Line48.Left = 0.04166667!
        Me.Line48.LineColor = System.Drawing.Color.Navy
        Me.Line48.LineWeight = 0.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Tag = ""
        Me.Line48.Top = 0.875!
        Me.Line48.Width = 8.25!
        Me.Line48.X1 = 0.04166667!
        Me.Line48.X2 = 8.291667!
        Me.Line48.Y1 = 0.875!
        Me.Line48.Y2 = 0.875!
        '
        'Label54
        '
        Me.Label54.Height = 0.1875!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 1.082639!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Provider"
        Me.Label54.Top = 0.6666667!
        Me.Label54.Width = 1.207639!
        '
        'Label55
        '
        Me.Label55.Height = 0.1875!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 2.333333!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.Label55.Tag = ""
        Me.Label55.Text = "Classroom"
        Me.Label55.Top = 0.6666667!
        Me.Label55.Width = 1.207639!
        '
        'Label60
        '
        Me.Label60.Height = 0.3541667!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 4.0!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = "Invoice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date"
        Me.Label60.Top = 0.5!
        Me.Label60.Width = 0.5833333!
        '
        'UnadjustedReportTotalFooter
        '
        Me.UnadjustedReportTotalFooter.BackColor = System.Drawing.Color.White
        Me.UnadjustedReportTotalFooter.CanGrow = False
        Me.UnadjustedReportTotalFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAdjustmentTotal, Me.Label33, Me.txtAdjustedGrandTotal, Me.Label36})
        Me.UnadjustedReportTotalFooter.Height = 0.875!
        Me.UnadjustedReportTotalFooter.KeepTogether = True
        Me.UnadjustedReportTotalFooter.Name = "UnadjustedReportTotalFooter"
        '
        'txtAdjustmentTotal
        '
        Me.txtAdjustmentTotal.DataField = "AdjustmentTotal"
        Me.txtAdjustmentTotal.Height = 0.2291667!
        Me.txtAdjustmentTotal.Left = 7.666667!
        Me.txtAdjustmentTotal.Name = "txtAdjustmentTotal"
        Me.txtAdjustmentTotal.OutputFormat = resources.GetString("txtAdjustmentTotal.OutputFormat")
        Me.txtAdjustmentTotal.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; t" & _
    "ext-align: right"
        Me.txtAdjustmentTotal.SummaryGroup = "UnadjustedReportTotalHeader"
        Me.txtAdjustmentTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtAdjustmentTotal.Tag = ""
        Me.txtAdjustmentTotal.Text = "=Sum([AdjustmentTotal])"
        Me.txtAdjustmentTotal.Top = 0.2916667!
        Me.txtAdjustmentTotal.Width = 1.270333!
        '
        'Label33
        '
        Me.Label33.Height = 0.2291667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 5.916667!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; t" & _
    "ext-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Adjustment Total:"
        Me.Label33.Top = 0.2916667!
        Me.Label33.Width = 1.708333!
        '
        'txtAdjustedGrandTotal
        '
        Me.txtAdjustedGrandTotal.Height = 0.2291667!
        Me.txtAdjustedGrandTotal.Left = 7.666667!
        Me.txtAdjustedGrandTotal.Name = "txtAdjustedGrandTotal"
        Me.txtAdjustedGrandTotal.OutputFormat = resources.GetString("txtAdjustedGrandTotal.OutputFormat")
        Me.txtAdjustedGrandTotal.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; t" & _
    "ext-align: right"
        Me.txtAdjustedGrandTotal.Tag = ""
        Me.txtAdjustedGrandTotal.Text = "=[UnAdjustedReportTotal]+Sum([AdjustmentTotal])"
        Me.txtAdjustedGrandTotal.Top = 0.6041667!
        Me.txtAdjustedGrandTotal.Width = 1.270333!
        '
        'Label36
        '
        Me.Label36.Height = 0.2291667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 5.916667!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; t" & _
    "ext-align: left"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Adjusted Grand Total:"
        Me.Label36.Top = 0.6041667!
        Me.Label36.Width = 1.708333!
        '
        'ParentNameHeader
        '
        Me.ParentNameHeader.BackColor = System.Drawing.Color.White
        Me.ParentNameHeader.CanGrow = False
        Me.ParentNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text53, Me.Line56})
        Me.ParentNameHeader.DataField = "ParentName"
        Me.ParentNameHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.ParentNameHeader.Height = 0.1875!
        Me.ParentNameHeader.Name = "ParentNameHeader"
        '
        'Text53
        '
        Me.Text53.DataField = "=[ParentName] + "" (FamilyID: "" + [FamilyID] + "")"""
        Me.Text53.Height = 0.1875!
        Me.Text53.Left = 0.04166667!
        Me.Text53.Name = "Text53"
        Me.Text53.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Text53.Tag = ""
        Me.Text53.Text = "=[ParentName] & "" (FamilyID: "" & [FamilyID] & "")"""
        Me.Text53.Top = 0.0!
        Me.Text53.Width = 8.25!
        '
        'Line56
        '
        Me.Line56.Height = 0.0!
        Me.Line56.Left = 0.04166667!
        Me.Line56.LineColor = System.Drawing.Color.Navy
        Me.Line56.LineWeight = 0.0!
        Me.Line56.Name = "Line56"
        Me.Line56.Tag = ""
        Me.Line56.Top = 0.1666667!
        Me.Line56.Visible = False
        Me.Line56.Width = 8.25!
        Me.Line56.X1 = 0.04166667!
        Me.Line56.X2 = 8.291667!
        Me.Line56.Y1 = 0.1666667!
        Me.Line56.Y2 = 0.1666667!
        '
        'ParentNameFooter
        '
        Me.ParentNameFooter.BackColor = System.Drawing.Color.White
        Me.ParentNameFooter.CanGrow = False
        Me.ParentNameFooter.Height = 0.0!
        Me.ParentNameFooter.KeepTogether = True
        Me.ParentNameFooter.Name = "ParentNameFooter"
        '
        'ChildNameHeader
        '
        Me.ChildNameHeader.BackColor = System.Drawing.Color.White
        Me.ChildNameHeader.CanGrow = False
        Me.ChildNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ChildInfo, Me.Line57})
        Me.ChildNameHeader.DataField = "ChildName"
        Me.ChildNameHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.ChildNameHeader.Height = 0.2083333!
        Me.ChildNameHeader.Name = "ChildNameHeader"
        '
        'ChildInfo
        '
        Me.ChildInfo.DataField = "ChildDisplay"
        Me.ChildInfo.Height = 0.1875!
        Me.ChildInfo.Left = 0.5416667!
        Me.ChildInfo.Name = "ChildInfo"
        Me.ChildInfo.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.ChildInfo.Tag = ""
        Me.ChildInfo.Text = "=[ChildName] & IIf([ChildID]=0,"""","" (ChildID: "" & [ChildID] & "")"")"
        Me.ChildInfo.Top = 0.0!
        Me.ChildInfo.Width = 7.75!
        '
        'Line57
        '
        Me.Line57.Height = 0.0!
        Me.Line57.Left = 0.5416667!
        Me.Line57.LineColor = System.Drawing.Color.Navy
        Me.Line57.LineWeight = 0.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Tag = ""
        Me.Line57.Top = 0.1666667!
        Me.Line57.Visible = False
        Me.Line57.Width = 7.75!
        Me.Line57.X1 = 0.5416667!
        Me.Line57.X2 = 8.291667!
        Me.Line57.Y1 = 0.1666667!
        Me.Line57.Y2 = 0.1666667!
        '
        'ChildNameFooter
        '
        Me.ChildNameFooter.BackColor = System.Drawing.Color.White
        Me.ChildNameFooter.CanGrow = False
        Me.ChildNameFooter.Height = 0.0!
        Me.ChildNameFooter.KeepTogether = True
        Me.ChildNameFooter.Name = "ChildNameFooter"
        '
        'Label11
        '
        Me.Label11.Height = 0.2083!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
    "ont-weight: normal; text-align: center"
        Me.Label11.Tag = "DetachedLabel"
        Me.Label11.Text = "CARE"
        Me.Label11.Top = 0.167!
        Me.Label11.Width = 1.051!
        '
        'FamilyFeesByClassroomReport_Duplicates
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" & _
    "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeesbyClassroom_Duplicates]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.9375!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "*/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.UnadjustedReportTotalHeader)
        Me.Sections.Add(Me.ParentNameHeader)
        Me.Sections.Add(Me.ChildNameHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ChildNameFooter)
        Me.Sections.Add(Me.ParentNameFooter)
        Me.Sections.Add(Me.UnadjustedReportTotalFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: " & _
                    "10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: " & _
                    "italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionTypeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdjustmentTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnAdjustedReportTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdjustmentTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdjustedGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents InvoiceID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents FamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TransactionTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TransactionRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents RateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TotalUnits As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents AdjustmentTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text51 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text52 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text58 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Text25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents UnadjustedReportTotalHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents UnAdjustedReportTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line48 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents UnadjustedReportTotalFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents txtAdjustmentTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAdjustedGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ParentNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Text53 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line56 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ParentNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents ChildInfo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line57 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ChildNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
