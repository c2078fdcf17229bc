<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MELRATIA9600ReportSpanish_EmploymentSchool1
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource2 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MELRATIA9600ReportSpanish_EmploymentSchool1))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.rptMELRATIA9600_EmpSchool1Hours = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanShrink = True
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtName, Me.txtNotes, Me.Label1, Me.txtAddress, Me.txtCity, Me.txtZipCode})
        Me.Detail1.Height = 0.3333333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtName
        '
        Me.txtName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtName.DataField = "Name"
        Me.txtName.Height = 0.3326389!
        Me.txtName.Left = 0.75!
        Me.txtName.Name = "txtName"
        Me.txtName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtName.Tag = "Source=Name"
        Me.txtName.Text = "Name"
        Me.txtName.Top = 0.0!
        Me.txtName.Width = 3.082639!
        '
        'txtNotes
        '
        Me.txtNotes.DataField = "Notes"
        Me.txtNotes.Height = 0.15625!
        Me.txtNotes.Left = 0.75!
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtNotes.Tag = "Source=Name"
        Me.txtNotes.Text = "Notes"
        Me.txtNotes.Top = 0.1770833!
        Me.txtNotes.Width = 3.082639!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.3326389!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "A"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.75!
        '
        'txtAddress
        '
        Me.txtAddress.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAddress.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAddress.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAddress.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAddress.DataField = "Address"
        Me.txtAddress.Height = 0.3326389!
        Me.txtAddress.Left = 3.833333!
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtAddress.Tag = "Source=Address"
        Me.txtAddress.Text = "Address"
        Me.txtAddress.Top = 0.0!
        Me.txtAddress.Width = 2.5!
        '
        'txtCity
        '
        Me.txtCity.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCity.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCity.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCity.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCity.DataField = "City"
        Me.txtCity.Height = 0.3326389!
        Me.txtCity.Left = 6.333333!
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtCity.Tag = "Source=City"
        Me.txtCity.Text = "City"
        Me.txtCity.Top = 0.0!
        Me.txtCity.Width = 0.8333333!
        '
        'txtZipCode
        '
        Me.txtZipCode.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtZipCode.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtZipCode.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtZipCode.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtZipCode.DataField = "ZipCode"
        Me.txtZipCode.Height = 0.3326389!
        Me.txtZipCode.Left = 7.166667!
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtZipCode.Tag = "Source=ZipCode;Format=ZipCode"
        Me.txtZipCode.Text = "ZipCode"
        Me.txtZipCode.Top = 0.0!
        Me.txtZipCode.Width = 0.8333333!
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
        Me.ReportFooter.CanShrink = True
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.rptMELRATIA9600_EmpSchool1Hours})
        Me.ReportFooter.Height = 0.2916667!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'rptMELRATIA9600_EmpSchool1Hours
        '
        Me.rptMELRATIA9600_EmpSchool1Hours.CloseBorder = False
        Me.rptMELRATIA9600_EmpSchool1Hours.Height = 0.2909722!
        Me.rptMELRATIA9600_EmpSchool1Hours.Left = 0.0!
        Me.rptMELRATIA9600_EmpSchool1Hours.Name = "rptMELRATIA9600_EmpSchool1Hours"
        Me.rptMELRATIA9600_EmpSchool1Hours.Report = Nothing
        Me.rptMELRATIA9600_EmpSchool1Hours.ReportName = "rptMELRATIA9600_Spanish_EmploymentSchoolHours1"
        Me.rptMELRATIA9600_EmpSchool1Hours.Top = 0.0!
        Me.rptMELRATIA9600_EmpSchool1Hours.Width = 8.0!
        '
        'MELRATIA9600ReportSpanish_EmploymentSchool1
        '
        Me.MasterReport = False
        OleDBDataSource2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Documents and Settings\reportuser" &
    "\Desktop\CARE2003_512.mdb"
        OleDBDataSource2.SQL = "Select * from [qrptCD9600_EmploymentSchool1]"
        Me.DataSource = OleDBDataSource2
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.010417!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents txtName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCity As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents rptMELRATIA9600_EmpSchool1Hours As GrapeCity.ActiveReports.SectionReportModel.SubReport
End Class
