<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyFeesByClassroomReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeesByClassroomReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Rate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TotalUnits = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text67 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text68 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text69 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDuplicateMarker = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblDuplicateLegend = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.DuplicateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.DuplicateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamilyFeesByClassroomReport_Duplicates = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.txtUnadjustedGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblUnadjustedGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblAdjustmentTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAdjustmentTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblAdjustedGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAdjustedGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDuplicateMarker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDuplicateLegend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnadjustedGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUnadjustedGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdjustmentTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdjustmentTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdjustedGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdjustedGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.CanShrink = True
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label1, Me.Label2, Me.Label3, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Line2, Me.Line5})
        Me.PageHeader.Height = 0.2916667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label4
        '
        Me.Label4.Height = 0.2083!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.5!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Navy; font-family: Times New Roman; font-size: 10pt; font-style: italic; fo" & "nt-weight: bold; text-align: left"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = "Inv. Date"
        Me.Label4.Top = 0.0417!
        Me.Label4.Width = 0.7083!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.25!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Navy; font-family: Times New Roman; font-size: 10pt; font-style: italic; fo" & "nt-weight: bold; text-align: left"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "Inv. ID"
        Me.Label1.Top = 0.0417!
        Me.Label1.Width = 0.5417!
        '
        'Label2
        '
        Me.Label2.Height = 0.2083!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.8333!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Navy; font-family: Times New Roman; font-size: 10pt; font-style: italic; fo" & "nt-weight: bold; text-align: left"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "Child Name"
        Me.Label2.Top = 0.0417!
        Me.Label2.Width = 1.4583!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.333!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Navy; font-family: Times New Roman; font-size: 10pt; font-style: italic; fo" & "nt-weight: bold; text-align: left"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Child ID"
        Me.Label3.Top = 0.0417!
        Me.Label3.Width = 0.625!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Navy; font-family: Times New Roman; font-size: 10pt; font-style: italic; fo" & "nt-weight: bold; text-align: left"
        Me.Label5.Tag = "DetachedLabel"
        Me.Label5.Text = "Parent"
        Me.Label5.Top = 0.0417!
        Me.Label5.Width = 1.4576!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.5!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Navy; font-family: Times New Roman; font-size: 10pt; font-style: italic; fo" & "nt-weight: bold; text-align: left"
        Me.Label6.Tag = "DetachedLabel"
        Me.Label6.Text = "Family ID"
        Me.Label6.Top = 0.0417!
        Me.Label6.Width = 0.7083!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.25!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Navy; font-family: Times New Roman; font-size: 10pt; font-style: italic; fo" & "nt-weight: bold; text-align: left"
        Me.Label7.Tag = "DetachedLabel"
        Me.Label7.Text = "Trans. Type"
        Me.Label7.Top = 0.0417!
        Me.Label7.Width = 0.7188!
        '
        'Label8
        '
        Me.Label8.Height = 0.2083!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 7.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Navy; font-family: Times New Roman; font-size: 10pt; font-style: italic; fo" & "nt-weight: bold; text-align: right"
        Me.Label8.Tag = "DetachedLabel"
        Me.Label8.Text = "Rate"
        Me.Label8.Top = 0.0417!
        Me.Label8.Width = 0.5417!
        '
        'Label9
        '
        Me.Label9.Height = 0.2083!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 7.5625!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Navy; font-family: Times New Roman; font-size: 10pt; font-style: italic; fo" & "nt-weight: bold; text-align: right"
        Me.Label9.Tag = "DetachedLabel"
        Me.Label9.Text = "Units"
        Me.Label9.Top = 0.0417!
        Me.Label9.Width = 0.3958!
        '
        'Label10
        '
        Me.Label10.Height = 0.2083!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 8.0417!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Navy; font-family: Times New Roman; font-size: 10pt; font-style: italic; fo" & "nt-weight: bold; text-align: right"
        Me.Label10.Tag = "DetachedLabel"
        Me.Label10.Text = "Total"
        Me.Label10.Top = 0.0417!
        Me.Label10.Width = 0.9167!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 9.0!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 9.0!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.0!
        Me.Line5.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line5.LineWeight = 2.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.25!
        Me.Line5.Width = 9.0!
        Me.Line5.X1 = 0.0!
        Me.Line5.X2 = 9.0!
        Me.Line5.Y1 = 0.25!
        Me.Line5.Y2 = 0.25!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ChildName, Me.txtChildID, Me.FamilyID, Me.ParentName, Me.Total, Me.Rate, Me.TotalUnits, Me.Line36, Me.Text67, Me.Text68, Me.Text69, Me.txtDuplicateMarker})
        Me.Detail.Height = 0.2708333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.1875!
        Me.ChildName.Left = 1.833333!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 0.04166667!
        Me.ChildName.Width = 1.458333!
        '
        'txtChildID
        '
        Me.txtChildID.CanGrow = False
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1875!
        Me.txtChildID.Left = 3.333333!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.04166667!
        Me.txtChildID.Width = 0.625!
        '
        'FamilyID
        '
        Me.FamilyID.CanGrow = False
        Me.FamilyID.DataField = "FamilyID"
        Me.FamilyID.Height = 0.1875!
        Me.FamilyID.Left = 5.5!
        Me.FamilyID.Name = "FamilyID"
        Me.FamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.FamilyID.Tag = ""
        Me.FamilyID.Text = "FamilyID"
        Me.FamilyID.Top = 0.04166667!
        Me.FamilyID.Width = 0.7083333!
        '
        'ParentName
        '
        Me.ParentName.DataField = "ParentName"
        Me.ParentName.Height = 0.1875!
        Me.ParentName.Left = 4.0!
        Me.ParentName.Name = "ParentName"
        Me.ParentName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.ParentName.Tag = ""
        Me.ParentName.Text = "ParentName"
        Me.ParentName.Top = 0.04166667!
        Me.ParentName.Width = 1.457639!
        '
        'Total
        '
        Me.Total.CanGrow = False
        Me.Total.DataField = "Total"
        Me.Total.Height = 0.1875!
        Me.Total.Left = 8.041667!
        Me.Total.Name = "Total"
        Me.Total.OutputFormat = resources.GetString("Total.OutputFormat")
        Me.Total.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Total.Tag = ""
        Me.Total.Text = "Total"
        Me.Total.Top = 0.04166667!
        Me.Total.Width = 0.9166667!
        '
        'Rate
        '
        Me.Rate.CanGrow = False
        Me.Rate.DataField = "TransactionRate"
        Me.Rate.Height = 0.1875!
        Me.Rate.Left = 7.0!
        Me.Rate.Name = "Rate"
        Me.Rate.OutputFormat = resources.GetString("Rate.OutputFormat")
        Me.Rate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Rate.Tag = ""
        Me.Rate.Text = "TransactionRate"
        Me.Rate.Top = 0.04166667!
        Me.Rate.Width = 0.5416667!
        '
        'TotalUnits
        '
        Me.TotalUnits.CanGrow = False
        Me.TotalUnits.DataField = "TotalUnits"
        Me.TotalUnits.Height = 0.1875!
        Me.TotalUnits.Left = 7.583333!
        Me.TotalUnits.Name = "TotalUnits"
        Me.TotalUnits.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.TotalUnits.Tag = ""
        Me.TotalUnits.Text = "TotalUnits"
        Me.TotalUnits.Top = 0.04166667!
        Me.TotalUnits.Width = 0.375!
        '
        'Line36
        '
        Me.Line36.Height = 0.0!
        Me.Line36.Left = 0.5!
        Me.Line36.LineColor = System.Drawing.Color.Navy
        Me.Line36.LineWeight = 0.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Tag = ""
        Me.Line36.Top = 0.2083333!
        Me.Line36.Visible = False
        Me.Line36.Width = 8.458333!
        Me.Line36.X1 = 0.5!
        Me.Line36.X2 = 8.958333!
        Me.Line36.Y1 = 0.2083333!
        Me.Line36.Y2 = 0.2083333!
        '
        'Text67
        '
        Me.Text67.CanGrow = False
        Me.Text67.DataField = "InvoiceID"
        Me.Text67.Height = 0.1875!
        Me.Text67.Left = 1.25!
        Me.Text67.Name = "Text67"
        Me.Text67.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text67.Tag = ""
        Me.Text67.Text = "InvoiceID"
        Me.Text67.Top = 0.04166667!
        Me.Text67.Width = 0.5416667!
        '
        'Text68
        '
        Me.Text68.CanGrow = False
        Me.Text68.DataField = "InvoiceDate"
        Me.Text68.Height = 0.1875!
        Me.Text68.Left = 0.5!
        Me.Text68.Name = "Text68"
        Me.Text68.OutputFormat = resources.GetString("Text68.OutputFormat")
        Me.Text68.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text68.Tag = ""
        Me.Text68.Text = "InvoiceDate"
        Me.Text68.Top = 0.04166667!
        Me.Text68.Width = 0.7083333!
        '
        'Text69
        '
        Me.Text69.CanGrow = False
        Me.Text69.DataField = "TransactionType"
        Me.Text69.Height = 0.1875!
        Me.Text69.Left = 6.25!
        Me.Text69.Name = "Text69"
        Me.Text69.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Text69.Tag = ""
        Me.Text69.Text = "TransactionType"
        Me.Text69.Top = 0.04166667!
        Me.Text69.Width = 0.7083333!
        '
        'txtDuplicateMarker
        '
        Me.txtDuplicateMarker.CanGrow = False
        Me.txtDuplicateMarker.DataField = "DuplicateMarker"
        Me.txtDuplicateMarker.Height = 0.1666667!
        Me.txtDuplicateMarker.Left = 0.3333333!
        Me.txtDuplicateMarker.Name = "txtDuplicateMarker"
        Me.txtDuplicateMarker.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtDuplicateMarker.Tag = ""
        Me.txtDuplicateMarker.Text = "DuplicateMarker"
        Me.txtDuplicateMarker.Top = 0.04166667!
        Me.txtDuplicateMarker.Width = 0.125!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.lblDuplicateLegend, Me.Label11})
        Me.PageFooter.Height = 0.625!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.833!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & "nt-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.4167!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0417!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & "nt-weight: normal"
        Me.ReportInfo1.Top = 0.4167!
        Me.ReportInfo1.Width = 3.1667!
        '
        'lblDuplicateLegend
        '
        Me.lblDuplicateLegend.Height = 0.2083!
        Me.lblDuplicateLegend.HyperLink = Nothing
        Me.lblDuplicateLegend.Left = 0.0417!
        Me.lblDuplicateLegend.Name = "lblDuplicateLegend"
        Me.lblDuplicateLegend.Style = "font-size: 9pt"
        Me.lblDuplicateLegend.Text = " - Some items are displayed multiple times due to concurrent schedules. See the " &
    "end of the report for details and adjustments."
        Me.lblDuplicateLegend.Top = 0.125!
        Me.lblDuplicateLegend.Visible = False
        Me.lblDuplicateLegend.Width = 8.9167!
        '
        'Label11
        '
        Me.Label11.Height = 0.2083!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.04199982!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" & "nt-weight: normal; text-align: center"
        Me.Label11.Tag = "DetachedLabel"
        Me.Label11.Text = "CARE"
        Me.Label11.Top = 0.417!
        Me.Label11.Width = 8.916!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label26, Me.Line29})
        Me.ReportHeader.Height = 0.4166667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label26
        '
        Me.Label26.Height = 0.3541667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.04166667!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 16" &
    "pt; font-style: italic; font-weight: bold; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Family Fee Report Summary  (by Classroom)"
        Me.Label26.Top = 0.04166667!
        Me.Label26.Width = 5.583333!
        '
        'Line29
        '
        Me.Line29.Height = 0.0!
        Me.Line29.Left = 0.0!
        Me.Line29.LineColor = System.Drawing.Color.Silver
        Me.Line29.LineWeight = 2.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 0.04166667!
        Me.Line29.Width = 9.0!
        Me.Line29.X1 = 0.0!
        Me.Line29.X2 = 9.0!
        Me.Line29.Y1 = 0.04166667!
        Me.Line29.Y2 = 0.04166667!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'DuplicateHeader
        '
        Me.DuplicateHeader.Height = 0.0!
        Me.DuplicateHeader.KeepTogether = True
        Me.DuplicateHeader.Name = "DuplicateHeader"
        '
        'DuplicateFooter
        '
        Me.DuplicateFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.FamilyFeesByClassroomReport_Duplicates, Me.txtUnadjustedGrandTotal, Me.lblUnadjustedGrandTotal, Me.lblAdjustmentTotal, Me.txtAdjustmentTotal, Me.lblAdjustedGrandTotal, Me.txtAdjustedGrandTotal})
        Me.DuplicateFooter.Height = 1.2083!
        Me.DuplicateFooter.Name = "DuplicateFooter"
        '
        'FamilyFeesByClassroomReport_Duplicates
        '
        Me.FamilyFeesByClassroomReport_Duplicates.CloseBorder = False
        Me.FamilyFeesByClassroomReport_Duplicates.Height = 0.875!
        Me.FamilyFeesByClassroomReport_Duplicates.Left = 0.0417!
        Me.FamilyFeesByClassroomReport_Duplicates.Name = "FamilyFeesByClassroomReport_Duplicates"
        Me.FamilyFeesByClassroomReport_Duplicates.Report = Nothing
        Me.FamilyFeesByClassroomReport_Duplicates.ReportName = "FamilyFeesByClassroomReport_Duplicates"
        Me.FamilyFeesByClassroomReport_Duplicates.Top = 0.2917!
        Me.FamilyFeesByClassroomReport_Duplicates.Width = 8.9583!
        '
        'txtUnadjustedGrandTotal
        '
        Me.txtUnadjustedGrandTotal.DataField = "Total"
        Me.txtUnadjustedGrandTotal.Height = 0.2083!
        Me.txtUnadjustedGrandTotal.Left = 8.041!
        Me.txtUnadjustedGrandTotal.Name = "txtUnadjustedGrandTotal"
        Me.txtUnadjustedGrandTotal.OutputFormat = resources.GetString("txtUnadjustedGrandTotal.OutputFormat")
        Me.txtUnadjustedGrandTotal.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: ri" & "ght"
        Me.txtUnadjustedGrandTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtUnadjustedGrandTotal.Text = "Total"
        Me.txtUnadjustedGrandTotal.Top = 0.417!
        Me.txtUnadjustedGrandTotal.Visible = False
        Me.txtUnadjustedGrandTotal.Width = 0.9167!
        '
        'lblUnadjustedGrandTotal
        '
        Me.lblUnadjustedGrandTotal.Height = 0.2083!
        Me.lblUnadjustedGrandTotal.Left = 5.344!
        Me.lblUnadjustedGrandTotal.Name = "lblUnadjustedGrandTotal"
        Me.lblUnadjustedGrandTotal.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: ri" & "ght"
        Me.lblUnadjustedGrandTotal.Text = "Unadjusted Grand Total:"
        Me.lblUnadjustedGrandTotal.Top = 0.417!
        Me.lblUnadjustedGrandTotal.Visible = False
        Me.lblUnadjustedGrandTotal.Width = 2.614701!
        '
        'lblAdjustmentTotal
        '
        Me.lblAdjustmentTotal.Height = 0.2083!
        Me.lblAdjustmentTotal.Left = 5.344!
        Me.lblAdjustmentTotal.Name = "lblAdjustmentTotal"
        Me.lblAdjustmentTotal.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: ri" & "ght"
        Me.lblAdjustmentTotal.Text = "Total Adjustments:"
        Me.lblAdjustmentTotal.Top = 0.6878!
        Me.lblAdjustmentTotal.Visible = False
        Me.lblAdjustmentTotal.Width = 2.614701!
        '
        'txtAdjustmentTotal
        '
        Me.txtAdjustmentTotal.Height = 0.2083!
        Me.txtAdjustmentTotal.Left = 8.041001!
        Me.txtAdjustmentTotal.Name = "txtAdjustmentTotal"
        Me.txtAdjustmentTotal.OutputFormat = resources.GetString("txtAdjustmentTotal.OutputFormat")
        Me.txtAdjustmentTotal.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: ri" & "ght"
        Me.txtAdjustmentTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtAdjustmentTotal.Text = "$0.00"
        Me.txtAdjustmentTotal.Top = 0.6878!
        Me.txtAdjustmentTotal.Visible = False
        Me.txtAdjustmentTotal.Width = 0.9167!
        '
        'lblAdjustedGrandTotal
        '
        Me.lblAdjustedGrandTotal.Height = 0.2083!
        Me.lblAdjustedGrandTotal.Left = 5.344!
        Me.lblAdjustedGrandTotal.Name = "lblAdjustedGrandTotal"
        Me.lblAdjustedGrandTotal.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: ri" & "ght"
        Me.lblAdjustedGrandTotal.Text = "Adjusted Grand Total:"
        Me.lblAdjustedGrandTotal.Top = 0.9586!
        Me.lblAdjustedGrandTotal.Visible = False
        Me.lblAdjustedGrandTotal.Width = 2.614701!
        '
        'txtAdjustedGrandTotal
        '
        Me.txtAdjustedGrandTotal.DataField = "Total"
        Me.txtAdjustedGrandTotal.Height = 0.2083!
        Me.txtAdjustedGrandTotal.Left = 8.041001!
        Me.txtAdjustedGrandTotal.Name = "txtAdjustedGrandTotal"
        Me.txtAdjustedGrandTotal.OutputFormat = resources.GetString("txtAdjustedGrandTotal.OutputFormat")
        Me.txtAdjustedGrandTotal.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: ri" & "ght"
        Me.txtAdjustedGrandTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtAdjustedGrandTotal.Text = "Total"
        Me.txtAdjustedGrandTotal.Top = 0.9586!
        Me.txtAdjustedGrandTotal.Visible = False
        Me.txtAdjustedGrandTotal.Width = 0.9167!
        '
        'ProgramNameHeader
        '
        Me.ProgramNameHeader.CanShrink = True
        Me.ProgramNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line4, Me.TextBox9})
        Me.ProgramNameHeader.DataField = "ProgramName"
        Me.ProgramNameHeader.Height = 0.3333!
        Me.ProgramNameHeader.Name = "ProgramNameHeader"
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0417!
        Me.Line4.LineColor = System.Drawing.Color.Navy
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.3333!
        Me.Line4.Width = 8.9583!
        Me.Line4.X1 = 0.0417!
        Me.Line4.X2 = 9.0!
        Me.Line4.Y1 = 0.3333!
        Me.Line4.Y2 = 0.3333!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "ProgramName"
        Me.TextBox9.Height = 0.2292!
        Me.TextBox9.Left = 0.0417!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-family: Times New Roman; font-size: 14pt"
        Me.TextBox9.Text = "ProgramName"
        Me.TextBox9.Top = 0.0833!
        Me.TextBox9.Width = 8.9167!
        '
        'ProgramNameFooter
        '
        Me.ProgramNameFooter.CanGrow = False
        Me.ProgramNameFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox5, Me.TextBox6})
        Me.ProgramNameFooter.KeepTogether = True
        Me.ProgramNameFooter.Name = "ProgramNameFooter"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "=DuplicateMarker + "" "" + ProgramName + "" Total:"""
        Me.TextBox5.Height = 0.2083!
        Me.TextBox5.Left = 0.042!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: ri" & "ght"
        Me.TextBox5.Text = "ProgramNameTotalLabel"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 7.916701!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "Total"
        Me.TextBox6.Height = 0.2083!
        Me.TextBox6.Left = 8.041!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: ri" & "ght"
        Me.TextBox6.SummaryGroup = "ProgramNameHeader"
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox6.Text = "Total"
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 0.9167!
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.CanShrink = True
        Me.ProviderNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.TextBox8})
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.ProviderNameHeader.Height = 0.2917!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.2083!
        Me.Line3.LineColor = System.Drawing.Color.Navy
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.2917!
        Me.Line3.Width = 8.7917!
        Me.Line3.X1 = 0.2083!
        Me.Line3.X2 = 9.0!
        Me.Line3.Y1 = 0.2917!
        Me.Line3.Y2 = 0.2917!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "ProviderName"
        Me.TextBox8.Height = 0.25!
        Me.TextBox8.Left = 0.2083!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold"
        Me.TextBox8.Text = "ProviderName"
        Me.TextBox8.Top = 0.0417!
        Me.TextBox8.Width = 8.0!
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.CanGrow = False
        Me.ProviderNameFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox3, Me.TextBox4})
        Me.ProviderNameFooter.KeepTogether = True
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "=DuplicateMarker + "" "" + ProviderName + "" Total:"""
        Me.TextBox3.Height = 0.2083!
        Me.TextBox3.Left = 0.042!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: ri" & "ght"
        Me.TextBox3.Text = "ProviderNameTotalLabel"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 7.916701!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "Total"
        Me.TextBox4.Height = 0.2083!
        Me.TextBox4.Left = 8.041!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: ri" & "ght"
        Me.TextBox4.SummaryGroup = "ProviderNameHeader"
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox4.Text = "Total"
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.9167!
        '
        'ClassNameHeader
        '
        Me.ClassNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.TextBox7})
        Me.ClassNameHeader.DataField = "ClassName"
        Me.ClassNameHeader.Height = 0.2708!
        Me.ClassNameHeader.KeepTogether = True
        Me.ClassNameHeader.Name = "ClassNameHeader"
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.375!
        Me.Line1.LineColor = System.Drawing.Color.Navy
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.25!
        Me.Line1.Width = 8.625!
        Me.Line1.X1 = 0.375!
        Me.Line1.X2 = 9.0!
        Me.Line1.Y1 = 0.25!
        Me.Line1.Y2 = 0.25!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "ClassName"
        Me.TextBox7.Height = 0.2292!
        Me.TextBox7.Left = 0.375!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" & "ont-weight: bold"
        Me.TextBox7.Text = "ClassName"
        Me.TextBox7.Top = 0.0417!
        Me.TextBox7.Width = 7.7083!
        '
        'ClassNameFooter
        '
        Me.ClassNameFooter.CanGrow = False
        Me.ClassNameFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.TextBox2})
        Me.ClassNameFooter.Height = 0.2917!
        Me.ClassNameFooter.KeepTogether = True
        Me.ClassNameFooter.Name = "ClassNameFooter"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "=DuplicateMarker + "" "" + ClassName + "" Total:"""
        Me.TextBox1.Height = 0.2083!
        Me.TextBox1.Left = 0.0417!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.TextBox1.Text = "ClassNameTotalLabel"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 7.9167!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "Total"
        Me.TextBox2.Height = 0.2083!
        Me.TextBox2.Left = 8.041!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.TextBox2.SummaryGroup = "ClassNameHeader"
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox2.Text = "Total"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.9167!
        '
        'FamilyFeesByClassroomReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERepo" &
    "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeesbyClassroom]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Right = 0.95!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 9.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.DuplicateHeader)
        Me.Sections.Add(Me.ProgramNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ClassNameHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ClassNameFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.ProgramNameFooter)
        Me.Sections.Add(Me.DuplicateFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" & "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDuplicateMarker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDuplicateLegend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnadjustedGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUnadjustedGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdjustmentTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdjustmentTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdjustedGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdjustedGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents FamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Rate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TotalUnits As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line36 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text67 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text68 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text69 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDuplicateMarker As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents DuplicateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DuplicateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents lblDuplicateLegend As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyFeesByClassroomReport_Duplicates As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtUnadjustedGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblUnadjustedGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblAdjustmentTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAdjustmentTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblAdjustedGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAdjustedGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
