<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NineDataElementsReport_Default_NeedStatus
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(NineDataElementsReport_Default_NeedStatus))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line97 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.chkWorking = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWorking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.CheckBox2, Me.Line97, Me.chkWorking, Me.CheckBox1})
        Me.Detail1.Height = 0.7291667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "Other"
        Me.CheckBox2.Height = 0.177!
        Me.CheckBox2.Left = 0!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox2.Text = " Other"
        Me.CheckBox2.Top = 0.5420001!
        Me.CheckBox2.Width = 1.0!
        '
        'Line97
        '
        Me.Line97.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line97.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line97.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line97.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line97.Height = 0.0!
        Me.Line97.Left = 0.6145833!
        Me.Line97.LineWeight = 0.0!
        Me.Line97.Name = "Line97"
        Me.Line97.Tag = ""
        Me.Line97.Top = 0.71875!
        Me.Line97.Width = 5.072917!
        Me.Line97.X1 = 0.6145833!
        Me.Line97.X2 = 5.6875!
        Me.Line97.Y1 = 0.71875!
        Me.Line97.Y2 = 0.71875!
        '
        'chkWorking
        '
        Me.chkWorking.DataField = "Working"
        Me.chkWorking.Height = 0.177!
        Me.chkWorking.Left = 0!
        Me.chkWorking.Name = "chkWorking"
        Me.chkWorking.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.chkWorking.Text = " Working"
        Me.chkWorking.Top = 0!
        Me.chkWorking.Width = 1.0!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "EducationTraining"
        Me.CheckBox1.Height = 0.177!
        Me.CheckBox1.Left = 0!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox1.Text = " Education or Training"
        Me.CheckBox1.Top = 0.271!
        Me.CheckBox1.Width = 1.979!
        '
        'NineDataElementsReport_Default_NeedStatus
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptNineDataElements_NeedStatus]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explici*/"
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWorking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Line97 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkWorking As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
End Class
