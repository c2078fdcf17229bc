<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NineDataElementsReport_TALREVAN_ChildBirthday
    Inherits GrapeCity.ActiveReports.SectionReport
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(NineDataElementsReport_TALREVAN_ChildBirthday))
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line460 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label462 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBirthday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line464 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label462, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        'Detail1
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.txtChildName, Me.Line460, Me.Label462, Me.txtBirthday, Me.Line464})
        Me.Detail1.Height = 0.1770833!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        'Label4
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Child:"
        Me.Label4.Top = 0!
        Me.Label4.Width = 0.3333333!
        'txtChildName
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.3645833!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtChildName.Tag = "Source=FirstName"
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0!
        Me.txtChildName.Width = 2.114583!
        'Line460
        Me.Line460.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line460.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line460.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line460.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line460.Height = 0!
        Me.Line460.Left = 0.3645833!
        Me.Line460.LineWeight = 0!
        Me.Line460.Name = "Line460"
        Me.Line460.Tag = ""
        Me.Line460.Top = 0.1666667!
        Me.Line460.Width = 2.125!
        Me.Line460.X1 = 0.3645833!
        Me.Line460.X2 = 2.489583!
        Me.Line460.Y1 = 0.1666667!
        Me.Line460.Y2 = 0.1666667!
        'Label462
        Me.Label462.Height = 0.1666667!
        Me.Label462.HyperLink = Nothing
        Me.Label462.Left = 2.541667!
        Me.Label462.Name = "Label462"
        Me.Label462.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label462.Tag = ""
        Me.Label462.Text = "Birthday:"
        Me.Label462.Top = 0.01041667!
        Me.Label462.Width = 0.5!
        'txtBirthday
        Me.txtBirthday.DataField = "BirthDate"
        Me.txtBirthday.Height = 0.1666667!
        Me.txtBirthday.Left = 3.083333!
        Me.txtBirthday.Name = "txtBirthday"
        Me.txtBirthday.OutputFormat = resources.GetString("txtBirthday.OutputFormat")
        Me.txtBirthday.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtBirthday.Tag = "Source=FirstName"
        Me.txtBirthday.Text = "BirthDate"
        Me.txtBirthday.Top = 0.01041667!
        Me.txtBirthday.Width = 0.5833333!
        'Line464
        Me.Line464.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line464.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line464.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line464.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line464.Height = 0!
        Me.Line464.Left = 3.072917!
        Me.Line464.LineWeight = 0!
        Me.Line464.Name = "Line464"
        Me.Line464.Tag = ""
        Me.Line464.Top = 0.1770833!
        Me.Line464.Width = 0.59375!
        Me.Line464.X1 = 3.072917!
        Me.Line464.X2 = 3.666667!
        Me.Line464.Y1 = 0.1770833!
        Me.Line464.Y2 = 0.1770833!
        'NineDataElementsReport_TALREVAN_ChildBirthday
        Me.MasterReport = False
        oleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport2" &
    "000(5.18p1).mdb"
        oleDBDataSource1.SQL = "Select * from [qrptNineDataElements_Birthday]"
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explici*/"
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label462, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line460 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label462 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtBirthday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line464 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
