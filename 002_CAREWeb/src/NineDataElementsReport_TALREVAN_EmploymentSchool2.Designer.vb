<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NineDataElementsReport_TALREVAN_EmploymentSchool2
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(NineDataElementsReport_TALREVAN_EmploymentSchool2))
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label217 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label165 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line166 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line213 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtState = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line216 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line219 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.subEmploymentSchoolHours = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanShrink = True
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtZipCode, Me.Label220, Me.txtState, Me.Label217, Me.txtCity, Me.Label214, Me.txtAddress, Me.Label45, Me.txtName, Me.Label165, Me.Line166, Me.Line48, Me.Line213, Me.Line216, Me.Line219, Me.Label84})
        Me.Detail1.Height = 0.4166667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label217
        '
        Me.Label217.Height = 0.1666667!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 5.531944!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label217.Tag = ""
        Me.Label217.Text = "State:"
        Me.Label217.Top = 0.2083333!
        Me.Label217.Width = 0.2916667!
        '
        'Label214
        '
        Me.Label214.Height = 0.1666667!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 3.156945!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label214.Tag = ""
        Me.Label214.Text = "City:"
        Me.Label214.Top = 0.2083333!
        Me.Label214.Width = 0.2916667!
        '
        'txtName
        '
        Me.txtName.DataField = "Name"
        Me.txtName.Height = 0.1666667!
        Me.txtName.Left = 1.8125!
        Me.txtName.Name = "txtName"
        Me.txtName.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtName.Tag = ""
        Me.txtName.Text = "Name"
        Me.txtName.Top = 0.0!
        Me.txtName.Width = 5.259722!
        '
        'Label165
        '
        Me.Label165.Height = 0.1770833!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 0.4270833!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label165.Tag = ""
        Me.Label165.Text = "Name of Employer/School:"
        Me.Label165.Top = 0.0!
        Me.Label165.Width = 1.34375!
        '
        'Line166
        '
        Me.Line166.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line166.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line166.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line166.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line166.Height = 0.0!
        Me.Line166.Left = 1.8125!
        Me.Line166.LineWeight = 0.0!
        Me.Line166.Name = "Line166"
        Me.Line166.Tag = ""
        Me.Line166.Top = 0.1666667!
        Me.Line166.Width = 5.259722!
        Me.Line166.X1 = 1.8125!
        Me.Line166.X2 = 7.072222!
        Me.Line166.Y1 = 0.1666667!
        Me.Line166.Y2 = 0.1666667!
        '
        'txtAddress
        '
        Me.txtAddress.DataField = "Address"
        Me.txtAddress.Height = 0.1666667!
        Me.txtAddress.Left = 0.5319445!
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtAddress.Tag = ""
        Me.txtAddress.Text = "Address"
        Me.txtAddress.Top = 0.2083333!
        Me.txtAddress.Width = 2.582639!
        '
        'Label45
        '
        Me.Label45.Height = 0.1666667!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0.0!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label45.Tag = ""
        Me.Label45.Text = "Address:"
        Me.Label45.Top = 0.2083333!
        Me.Label45.Width = 0.4895833!
        '
        'Line48
        '
        Me.Line48.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line48.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line48.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line48.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line48.Height = 0.0!
        Me.Line48.Left = 0.5319445!
        Me.Line48.LineWeight = 0.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Tag = ""
        Me.Line48.Top = 0.375!
        Me.Line48.Width = 2.582639!
        Me.Line48.X1 = 0.5319445!
        Me.Line48.X2 = 3.114583!
        Me.Line48.Y1 = 0.375!
        Me.Line48.Y2 = 0.375!
        '
        'txtCity
        '
        Me.txtCity.DataField = "City"
        Me.txtCity.Height = 0.1666667!
        Me.txtCity.Left = 3.490278!
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtCity.Tag = ""
        Me.txtCity.Text = "City"
        Me.txtCity.Top = 0.2083333!
        Me.txtCity.Width = 1.999306!
        '
        'Line213
        '
        Me.Line213.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line213.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line213.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line213.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line213.Height = 0.0!
        Me.Line213.Left = 3.490278!
        Me.Line213.LineWeight = 0.0!
        Me.Line213.Name = "Line213"
        Me.Line213.Tag = ""
        Me.Line213.Top = 0.375!
        Me.Line213.Width = 1.999305!
        Me.Line213.X1 = 3.490278!
        Me.Line213.X2 = 5.489583!
        Me.Line213.Y1 = 0.375!
        Me.Line213.Y2 = 0.375!
        '
        'txtState
        '
        Me.txtState.DataField = "State"
        Me.txtState.Height = 0.1666667!
        Me.txtState.Left = 5.865278!
        Me.txtState.Name = "txtState"
        Me.txtState.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtState.Tag = ""
        Me.txtState.Text = "State"
        Me.txtState.Top = 0.2083333!
        Me.txtState.Width = 0.2076389!
        '
        'Line216
        '
        Me.Line216.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line216.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line216.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line216.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line216.Height = 0.0!
        Me.Line216.Left = 5.865278!
        Me.Line216.LineWeight = 0.0!
        Me.Line216.Name = "Line216"
        Me.Line216.Tag = ""
        Me.Line216.Top = 0.375!
        Me.Line216.Width = 0.2076392!
        Me.Line216.X1 = 5.865278!
        Me.Line216.X2 = 6.072917!
        Me.Line216.Y1 = 0.375!
        Me.Line216.Y2 = 0.375!
        '
        'txtZipCode
        '
        Me.txtZipCode.DataField = "ZipCode"
        Me.txtZipCode.Height = 0.1666667!
        Me.txtZipCode.Left = 6.448611!
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.txtZipCode.Tag = ""
        Me.txtZipCode.Text = "ZipCode"
        Me.txtZipCode.Top = 0.2083333!
        Me.txtZipCode.Width = 0.6243055!
        '
        'Line219
        '
        Me.Line219.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line219.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line219.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line219.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line219.Height = 0.0!
        Me.Line219.Left = 6.448611!
        Me.Line219.LineWeight = 0.0!
        Me.Line219.Name = "Line219"
        Me.Line219.Tag = ""
        Me.Line219.Top = 0.375!
        Me.Line219.Width = 0.6243062!
        Me.Line219.X1 = 6.448611!
        Me.Line219.X2 = 7.072917!
        Me.Line219.Y1 = 0.375!
        Me.Line219.Y2 = 0.375!
        '
        'Label220
        '
        Me.Label220.Height = 0.1666667!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 6.115278!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label220.Tag = ""
        Me.Label220.Text = "Zip:"
        Me.Label220.Top = 0.2083333!
        Me.Label220.Width = 0.2916667!
        '
        'Label84
        '
        Me.Label84.Height = 0.1666667!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 0.0!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label84.Tag = ""
        Me.Label84.Text = "B"
        Me.Label84.Top = 0.0!
        Me.Label84.Width = 0.25!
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
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subEmploymentSchoolHours})
        Me.ReportFooter.Height = 0.2909722!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'subEmploymentSchoolHours
        '
        Me.subEmploymentSchoolHours.CloseBorder = False
        Me.subEmploymentSchoolHours.Height = 0.2909722!
        Me.subEmploymentSchoolHours.Left = 0.0!
        Me.subEmploymentSchoolHours.Name = "subEmploymentSchoolHours"
        Me.subEmploymentSchoolHours.Report = Nothing
        Me.subEmploymentSchoolHours.ReportName = "NineDataElementsReport_TALREVAN_EmploymentSchoolHours2"
        Me.subEmploymentSchoolHours.Top = 0.0!
        Me.subEmploymentSchoolHours.Width = 7.083333!
        '
        'NineDataElementsReport_TALREVAN_EmploymentSchool2
        '
        Me.MasterReport = False
        oleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        oleDBDataSource1.SQL = "Select * from [qrptNineDataElements_EmploymentSchool2]"
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.0833!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explici*/"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label165 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line166 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line48 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtCity As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line213 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label214 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtState As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line216 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label217 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line219 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents subEmploymentSchoolHours As GrapeCity.ActiveReports.SectionReportModel.SubReport
End Class
