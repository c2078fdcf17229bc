''' <summary>
''' Prints one detail row per record of the qrptNineDataElements_TALREVAN_Income query, read through
''' the OLE DB source set in InitializeComponent, with income source, family member name and amount
''' side by side.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class NineDataElementsReport_TALREVAN_Income
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Must call InitializeComponent first, so the controls, section and data source exist before
    ''' the report runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Microsoft ActiveReports Designer
    'It can be modified using the ActiveReports Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(NineDataElementsReport_TALREVAN_Income))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtIncomeSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtFamilyMemberName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtIncomeAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        CType(Me.txtIncomeSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyMemberName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtIncomeSource, Me.txtFamilyMemberName, Me.txtIncomeAmount})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtIncomeSource
        '
        Me.txtIncomeSource.DataField = "IncomeSource"
        Me.txtIncomeSource.Height = 0.1666667!
        Me.txtIncomeSource.Left = 0.0!
        Me.txtIncomeSource.Name = "txtIncomeSource"
        Me.txtIncomeSource.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtIncomeSource.Tag = "Source=FirstName"
        Me.txtIncomeSource.Text = "IncomeSource"
        Me.txtIncomeSource.Top = 0.0!
        Me.txtIncomeSource.Width = 2.0!
        '
        'txtFamilyMemberName
        '
        Me.txtFamilyMemberName.DataField = "FamilyMemberName"
        Me.txtFamilyMemberName.Height = 0.1666667!
        Me.txtFamilyMemberName.Left = 2.083333!
        Me.txtFamilyMemberName.Name = "txtFamilyMemberName"
        Me.txtFamilyMemberName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFamilyMemberName.Tag = "Source=FirstName"
        Me.txtFamilyMemberName.Text = "FamilyMemberName"
        Me.txtFamilyMemberName.Top = 0.0!
        Me.txtFamilyMemberName.Width = 2.083333!
        '
        'txtIncomeAmount
        '
        Me.txtIncomeAmount.DataField = "IncomeAmount"
        Me.txtIncomeAmount.Height = 0.1666667!
        Me.txtIncomeAmount.Left = 4.25!
        Me.txtIncomeAmount.Name = "txtIncomeAmount"
        Me.txtIncomeAmount.OutputFormat = resources.GetString("txtIncomeAmount.OutputFormat")
        Me.txtIncomeAmount.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtIncomeAmount.Tag = "Source=FirstName"
        Me.txtIncomeAmount.Text = "IncomeAmount"
        Me.txtIncomeAmount.Top = 0.0!
        Me.txtIncomeAmount.Width = 0.75!
        '
        'NineDataElementsReport_TALREVAN_Income
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptNineDataElements_TALREVAN_Income]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 5.0!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explici*/"
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" &
            "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtIncomeSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyMemberName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Detail1 is the only section, printing one row per query record.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Text boxes bind by DataField to the query columns IncomeSource, FamilyMemberName and
    ''' IncomeAmount; renaming a column breaks that binding.
    ''' </summary>
    Friend WithEvents txtIncomeSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyMemberName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Its right edge, 4.25 + 0.75 = 5.0 inches, matches PrintWidth exactly.
    ''' </summary>
    Friend WithEvents txtIncomeAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
