''' <summary>
''' Builds a printable ActiveReports section report listing school districts with their schools, one
''' detail row per record returned by an OLE DB query, in columns for district ID, district name and
''' school name. InitializeComponent creates and places every control, adds the seven sections in
''' print order and binds the data source, so it must run before the report is run. While rows are
''' laid out, Detail1_Format compares each district ID with the prior row's, kept in prev. When they
''' match it hides the ID and name, so adjacent rows of one district show them once.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class SetupSchoolDistrictReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Last district ID formatted; Integer starts at 0 before any row.
    ''' </summary>
    Dim prev As Integer

    ''' <summary>
    ''' Creates the controls and data source through InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader

    ''' <summary>
    ''' Declared WithEvents so Detail1_Format can handle its Format event.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetupSchoolDistrictReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.SchoolName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtSchoolDistrictID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtSchoolDistrictName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchoolName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchoolDistrictID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchoolDistrictName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label3, Me.Label4, Me.Line1})
        Me.PageHeader.Height = 0.375!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0833!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" & _
            "2pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "School District ID"
        Me.Label1.Top = 0.0417!
        Me.Label1.Width = 1.4167!
        '
        'Label3
        '
        Me.Label3.Height = 0.25!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.5!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" & _
            "2pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "School District"
        Me.Label3.Top = 0.0417!
        Me.Label3.Width = 1.8333!
        '
        'Label4
        '
        Me.Label4.Height = 0.25!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.3333!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" & _
            "2pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "School Name"
        Me.Label4.Top = 0.0417!
        Me.Label4.Width = 3.041701!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.3333!
        Me.Line1.Width = 6.5!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 6.5!
        Me.Line1.Y1 = 0.3333!
        Me.Line1.Y2 = 0.3333!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SchoolName, Me.txtSchoolDistrictID, Me.txtSchoolDistrictName})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'SchoolName
        '
        Me.SchoolName.DataField = "SchoolName"
        Me.SchoolName.Height = 0.2083333!
        Me.SchoolName.Left = 3.333!
        Me.SchoolName.Name = "SchoolName"
        Me.SchoolName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" & _
            "t; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.SchoolName.Tag = ""
        Me.SchoolName.Text = "SchoolName"
        Me.SchoolName.Top = 0.04166667!
        Me.SchoolName.Width = 3.042!
        '
        'txtSchoolDistrictID
        '
        Me.txtSchoolDistrictID.DataField = "SchoolDistrictID"
        Me.txtSchoolDistrictID.Height = 0.2083333!
        Me.txtSchoolDistrictID.Left = 0.08333334!
        Me.txtSchoolDistrictID.Name = "txtSchoolDistrictID"
        Me.txtSchoolDistrictID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" & _
            "t"
        Me.txtSchoolDistrictID.Tag = ""
        Me.txtSchoolDistrictID.Text = "SchoolDistrictID"
        Me.txtSchoolDistrictID.Top = 0.04166667!
        Me.txtSchoolDistrictID.Width = 1.333667!
        '
        'txtSchoolDistrictName
        '
        Me.txtSchoolDistrictName.DataField = "SchoolDistrict"
        Me.txtSchoolDistrictName.DistinctField = ""
        Me.txtSchoolDistrictName.Height = 0.2083333!
        Me.txtSchoolDistrictName.Left = 1.5!
        Me.txtSchoolDistrictName.Name = "txtSchoolDistrictName"
        Me.txtSchoolDistrictName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" & _
            "t; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtSchoolDistrictName.SummaryGroup = ""
        Me.txtSchoolDistrictName.Tag = ""
        Me.txtSchoolDistrictName.Text = "SchoolDistrict"
        Me.txtSchoolDistrictName.Top = 0.04166667!
        Me.txtSchoolDistrictName.Width = 1.771!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter1.Height = 0.292!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.0!
        Me.Line16.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.0!
        Me.Line16.Width = 6.5!
        Me.Line16.X1 = 0.0!
        Me.Line16.X2 = 6.5!
        Me.Line16.Y1 = 0.0!
        Me.Line16.Y2 = 0.0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.04199982!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
            "ont-weight: normal"
        Me.ReportInfo1.Top = 0.05016666!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.458!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.04816666!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.913708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.04183333!
        Me.Label119.Width = 0.7565833!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.Line9, Me.Line12})
        Me.ReportHeader.Height = 0.7083333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label6
        '
        Me.Label6.Height = 0.4270833!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.04166667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 2" & _
            "4pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "School District Report"
        Me.Label6.Top = 0.04166667!
        Me.Label6.Width = 3.708333!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.0!
        Me.Line9.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line9.LineWeight = 2.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.5833333!
        Me.Line9.Width = 6.5!
        Me.Line9.X1 = 0.0!
        Me.Line9.X2 = 6.5!
        Me.Line9.Y1 = 0.5833333!
        Me.Line9.Y2 = 0.5833333!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.0!
        Me.Line12.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line12.LineWeight = 2.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0.625!
        Me.Line12.Width = 6.5!
        Me.Line12.X1 = 0.0!
        Me.Line12.X2 = 6.5!
        Me.Line12.Y1 = 0.625!
        Me.Line12.Y2 = 0.625!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.DataField = "SchoolDistrictID"
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'SetupSchoolDistrictReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" & _
            "rt2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qlkpSchoolDistrictReport]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Re" & _
            "port_Close()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Restore" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private S" & _
            "ub Report_Open(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su*/"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size:" & _
                    " 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" & _
                    "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchoolName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchoolDistrictID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchoolDistrictName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Bound to the SchoolName field and never hidden, so every row shows its school even when the
    ''' district columns are blank.
    ''' </summary>
    Friend WithEvents SchoolName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSchoolDistrictID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSchoolDistrictName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Breaks on SchoolDistrictID but has zero height, so it prints nothing.
    ''' </summary>
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' Runs as each row is laid out, so the visibility set here applies only to this row's district
    ''' ID and name boxes.
    ''' </summary>
    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        ' Only the row just before is compared, so a district repeats its ID and name whenever its
        ' rows are not adjacent. GroupHeader1 breaks on the same field but does not sort the rows.
        If Me.Fields("SchoolDistrictID").Value = prev Then
            txtSchoolDistrictID.Visible = False
            txtSchoolDistrictName.Visible = False
        Else
            ' Set back to True explicitly because the same control is reused for each row, so a
            ' False from a repeated row would otherwise carry over.
            txtSchoolDistrictID.Visible = True
            txtSchoolDistrictName.Visible = True
        End If
        ' Stored after the check, so the next row is compared with this one rather than with
        ' itself.
        prev = Me.Fields("SchoolDistrictID").Value
    End Sub
End Class
