''' <summary>
''' Defines a two-column ActiveReports section report that lists each timesheet status beside its
''' total, one detail row per record from the qrptTimesheetStatus_TotalByStatus query. A bold header
''' row labels the two columns, and the footer is empty. The constructor must call
''' InitializeComponent before the report runs, because that is where the sections, controls and OLE
''' DB data source are built.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class AttendanceSheetStatusReport_TotalByStatus
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Cleanup is left entirely to the base SectionReport.
        MyBase.Dispose(disposing)
    End Sub

    Public Sub New()
        MyBase.New()
        ' Builds the header, detail and footer sections and binds the OLE DB query; without this
        ' call the report has no sections or data source.
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Repeats once per query row, and KeepTogether keeps each row on one page.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceSheetStatusReport_TotalByStatus))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        'Detail1
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanShrink = True
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtName, Me.txtAddress})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        'txtName
        Me.txtName.DataField = "TimesheetStatus"
        Me.txtName.Height = 0.2083333!
        Me.txtName.Left = 0!
        Me.txtName.Name = "txtName"
        Me.txtName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
    "t-align: left; ddo-char-set: 1"
        Me.txtName.Tag = "Source=Name"
        Me.txtName.Text = "TimesheetStatus"
        Me.txtName.Top = 0!
        Me.txtName.Width = 3.332639!
        'txtAddress
        Me.txtAddress.DataField = "Total"
        Me.txtAddress.Height = 0.2083333!
        Me.txtAddress.Left = 3.333333!
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
    "t-align: left; ddo-char-set: 1"
        Me.txtAddress.Tag = "Source=Address"
        Me.txtAddress.Text = "Total"
        Me.txtAddress.Top = 0!
        Me.txtAddress.Width = 0.8333333!
        'ReportHeader
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label81})
        Me.ReportHeader.Height = 0.2083333!
        Me.ReportHeader.Name = "ReportHeader"
        'Label1
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Attendance Sheet Status"
        Me.Label1.Top = 0!
        Me.Label1.Width = 3.333333!
        'Label81
        Me.Label81.Height = 0.2083333!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 3.333333!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label81.Tag = ""
        Me.Label81.Text = "Total"
        Me.Label81.Top = 0!
        Me.Label81.Width = 0.8333333!
        'ReportFooter
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        'AttendanceSheetStatusReport_TotalByStatus
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\JSample\Documents\CARERep" & _
    "ort2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimesheetStatus_TotalByStatus]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 4.1667!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Detail columns line up under the header labels: txtName under Label1 at 0, txtAddress under
    ''' Label81 at 3.333333. Move each pair together.
    ''' </summary>
    Friend WithEvents txtName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Despite its name, this shows the Total field of each row.
    ''' </summary>
    Friend WithEvents txtAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Has zero height, so the footer takes no space on the page.
    ''' </summary>
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
End Class
