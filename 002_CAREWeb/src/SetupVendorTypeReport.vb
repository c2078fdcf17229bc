''' <summary>
''' Lays out a printed list of vendor types, one row per record, drawn from an OLE DB query that
''' selects every column of qlkpVendorType. The constructor runs InitializeComponent, which builds
''' each band, binds the three detail text boxes to their columns, and adds the bands in order:
''' report header, page header, detail, page footer, report footer. The report header prints the
''' title once, the page header repeats the column captions, and the page footer carries the run
''' time and page numbering.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class SetupVendorTypeReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        ' Builds the sections, data source and styles; the report has no layout until this runs.
        Me.InitializeComponent()
    End Sub
    'GrapeCity.ActiveReports.And GrapeCity.ActiveReports.Document section report.
    'overrides Dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Passes disposing straight to the section report base, with no cleanup of its own.
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' Holds the three bold column captions, placed at the same Left offsets (0.0417, 1.15 and 4.1
    ''' inches) as the detail boxes so each caption sits over its column.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' The detail band is fixed at 0.25 inch and cannot grow, so a vendor type longer than its
    ''' 2.79-inch box is cut off rather than wrapped.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Draws a rule at its top, then the run date and time, the CARE label and "Page n of m".
    ''' </summary>
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    'Required by the GrapeCity.ActiveReports.And GrapeCity.ActiveReports.Document Designer
    'NOTE: The following procedure is required by the GrapeCity.ActiveReports.And GrapeCity.ActiveReports.Document Designer
    'It can modified using the GrapeCity.ActiveReports.And GrapeCity.ActiveReports.Document Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetupVendorTypeReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDescription = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.VendorTypeID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.VendorType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GLNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorTypeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.lblID, Me.lblDescription})
        Me.PageHeader.Height = 0.3333333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.1979!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.1!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "GL Number"
        Me.Label1.Top = 0.0417!
        Me.Label1.Width = 0.9583001!
        '
        'lblID
        '
        Me.lblID.Height = 0.2083!
        Me.lblID.HyperLink = Nothing
        Me.lblID.Left = 0.0417!
        Me.lblID.Name = "lblID"
        Me.lblID.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblID.Tag = ""
        Me.lblID.Text = "Vendor Type ID"
        Me.lblID.Top = 0.0417!
        Me.lblID.Width = 1.0416!
        '
        'lblDescription
        '
        Me.lblDescription.Height = 0.1979!
        Me.lblDescription.HyperLink = Nothing
        Me.lblDescription.Left = 1.15!
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblDescription.Tag = ""
        Me.lblDescription.Text = "Vendor Type "
        Me.lblDescription.Top = 0.0417!
        Me.lblDescription.Width = 2.875!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.VendorTypeID, Me.VendorType, Me.GLNumber})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'VendorTypeID
        '
        Me.VendorTypeID.DataField = "VendorTypeID"
        Me.VendorTypeID.Height = 0.1875!
        Me.VendorTypeID.Left = 0.04166667!
        Me.VendorTypeID.Name = "VendorTypeID"
        Me.VendorTypeID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.VendorTypeID.Tag = ""
        Me.VendorTypeID.Text = "VendorTypeID"
        Me.VendorTypeID.Top = 0.04166667!
        Me.VendorTypeID.Width = 0.875!
        '
        'VendorType
        '
        Me.VendorType.DataField = "VendorType"
        Me.VendorType.Height = 0.1875!
        Me.VendorType.Left = 1.15!
        Me.VendorType.Name = "VendorType"
        Me.VendorType.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.VendorType.Tag = ""
        Me.VendorType.Text = "VendorType"
        Me.VendorType.Top = 0.04166667!
        Me.VendorType.Width = 2.791667!
        '
        'GLNumber
        '
        Me.GLNumber.DataField = "GLNumber"
        Me.GLNumber.Height = 0.1875!
        Me.GLNumber.Left = 4.1!
        Me.GLNumber.Name = "GLNumber"
        Me.GLNumber.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.GLNumber.Tag = ""
        Me.GLNumber.Text = "GLNumber"
        Me.GLNumber.Top = 0.04166667!
        Me.GLNumber.Width = 0.875!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter1.Name = "PageFooter1"
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0!
        Me.Line16.Width = 6.457639!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 6.457639!
        Me.Line16.Y1 = 0!
        Me.Line16.Y2 = 0!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.Line11, Me.Line12})
        Me.ReportHeader.Height = 0.71875!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label6
        '
        Me.Label6.Height = 0.4166667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.04166667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Vendor Type Report"
        Me.Label6.Top = 0.04166667!
        Me.Label6.Width = 3.875!
        '
        'Line11
        '
        Me.Line11.Height = 0!
        Me.Line11.Left = 0!
        Me.Line11.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 0.5416667!
        Me.Line11.Width = 6.5!
        Me.Line11.X1 = 0!
        Me.Line11.X2 = 6.5!
        Me.Line11.Y1 = 0.5416667!
        Me.Line11.Y2 = 0.5416667!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 0!
        Me.Line12.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line12.LineWeight = 2.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0.5833333!
        Me.Line12.Width = 6.5!
        Me.Line12.X1 = 0!
        Me.Line12.X2 = 6.5!
        Me.Line12.Y1 = 0.5833333!
        Me.Line12.Y2 = 0.5833333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.04199982!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.02916666!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.458!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.02716666!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.913708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.02083333!
        Me.Label119.Width = 0.7565833!
        '
        'SetupVendorTypeReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qlkpVendorType]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Close()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Restore" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Script = Me.Script & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Open(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su" &
    "*/"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorTypeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' These text boxes bind by DataField to the VendorTypeID, VendorType and GLNumber columns of
    ''' qlkpVendorType, so renaming a column leaves its box blank.
    ''' </summary>
    Friend WithEvents VendorTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents VendorType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents GLNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Prints once, ahead of the first page header: the title and two 2-point rules at 0.54 and
    ''' 0.58 inch, in a 0.72-inch band that cannot grow.
    ''' </summary>
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Has zero height and no controls, so it adds nothing after the last row.
    ''' </summary>
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDescription As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
