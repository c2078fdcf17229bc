''' <summary>
''' Each detail prints one TimeSheetText note, and KeepTogether stops a note from splitting across
''' pages.
''' </summary>
Public Class AttendanceSheetReport_Text
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()

        'This call is required by the ActiveReports Designer
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Adds no cleanup of its own and leaves disposal to the base report.
    ''' </summary>
    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: ActiveReports Designer depends on this procedure.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceSheetReport_Text))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanShrink = True
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtText})
        Me.Detail1.Height = 1.041667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtText
        '
        Me.txtText.DataField = "TimeSheetText"
        Me.txtText.Height = 1.041667!
        Me.txtText.Left = 0!
        Me.txtText.Name = "txtText"
        Me.txtText.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtText.Tag = "Source=Text"
        Me.txtText.Text = "TimeSheetText"
        Me.txtText.Top = 0!
        Me.txtText.Width = 7.5!
        '
        'AttendanceSheetReport_Text
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREREPO" &
    "RTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_Text]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = "/*Option Compare Database" & vbCrLf & "Option Explici*/"
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: nor" &
            "mal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Bound to the TimeSheetText column of qrptTimeSheet_Text; 7.5 inches wide within the 8-inch
    ''' print width.
    ''' </summary>
    Friend WithEvents txtText As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
