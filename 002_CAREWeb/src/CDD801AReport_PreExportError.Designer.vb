<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CDD801AReport_PreExportError
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CDD801AReport_PreExportError))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtFirstName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblChildName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line487 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line488 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblFamilyName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMemberID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtLineDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilyID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMemberID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLineDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFirstName, Me.txtFamilyName, Me.txtChildID, Me.txtFamilyID})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtFirstName
        '
        Me.txtFirstName.DataField = "ChildName"
        Me.txtFirstName.Height = 0.1666667!
        Me.txtFirstName.Left = 0.9583333!
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtFirstName.Tag = ""
        Me.txtFirstName.Text = "ChildName"
        Me.txtFirstName.Top = 0.04166667!
        Me.txtFirstName.Width = 1.708333!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 4.0!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.04166667!
        Me.txtFamilyName.Width = 1.5!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 0.08333334!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.04166667!
        Me.txtChildID.Width = 0.5416667!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 2.75!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.04166667!
        Me.txtFamilyID.Width = 0.5416667!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label481})
        Me.ReportHeader.Height = 0.5208333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label481
        '
        Me.Label481.Height = 0.2916667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 0.0!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "CDD801A Error Report"
        Me.Label481.Top = 0.08333334!
        Me.Label481.Width = 3.0!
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
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblChildName, Me.Line487, Me.Line488, Me.lblFamilyName, Me.lblMemberID, Me.txtLineDescription, Me.lblFamilyID})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 0.625!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lblChildName
        '
        Me.lblChildName.Height = 0.2291667!
        Me.lblChildName.HyperLink = Nothing
        Me.lblChildName.Left = 0.9583333!
        Me.lblChildName.Name = "lblChildName"
        Me.lblChildName.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblChildName.Tag = ""
        Me.lblChildName.Text = "Child Name"
        Me.lblChildName.Top = 0.375!
        Me.lblChildName.Width = 1.666667!
        '
        'Line487
        '
        Me.Line487.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Line487.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Line487.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Line487.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Line487.Height = 0.0!
        Me.Line487.Left = 0.0!
        Me.Line487.LineWeight = 2.0!
        Me.Line487.Name = "Line487"
        Me.Line487.Tag = ""
        Me.Line487.Top = 0.3333333!
        Me.Line487.Width = 7.875!
        Me.Line487.X1 = 0.0!
        Me.Line487.X2 = 7.875!
        Me.Line487.Y1 = 0.3333333!
        Me.Line487.Y2 = 0.3333333!
        '
        'Line488
        '
        Me.Line488.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Line488.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Line488.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Line488.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ExtraThickSolid
        Me.Line488.Height = 0.0!
        Me.Line488.Left = 0.0!
        Me.Line488.LineWeight = 2.0!
        Me.Line488.Name = "Line488"
        Me.Line488.Tag = ""
        Me.Line488.Top = 0.04166667!
        Me.Line488.Width = 7.916667!
        Me.Line488.X1 = 0.0!
        Me.Line488.X2 = 7.916667!
        Me.Line488.Y1 = 0.04166667!
        Me.Line488.Y2 = 0.04166667!
        '
        'lblFamilyName
        '
        Me.lblFamilyName.Height = 0.2291667!
        Me.lblFamilyName.HyperLink = Nothing
        Me.lblFamilyName.Left = 3.958333!
        Me.lblFamilyName.Name = "lblFamilyName"
        Me.lblFamilyName.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblFamilyName.Tag = ""
        Me.lblFamilyName.Text = "Family Name"
        Me.lblFamilyName.Top = 0.375!
        Me.lblFamilyName.Width = 1.5!
        '
        'lblMemberID
        '
        Me.lblMemberID.Height = 0.2291667!
        Me.lblMemberID.HyperLink = Nothing
        Me.lblMemberID.Left = 0.08333334!
        Me.lblMemberID.Name = "lblMemberID"
        Me.lblMemberID.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblMemberID.Tag = ""
        Me.lblMemberID.Text = "ID"
        Me.lblMemberID.Top = 0.375!
        Me.lblMemberID.Width = 0.8333333!
        '
        'txtLineDescription
        '
        Me.txtLineDescription.DataField = "ErrorDescription"
        Me.txtLineDescription.Height = 0.1666667!
        Me.txtLineDescription.Left = 0.04166667!
        Me.txtLineDescription.Name = "txtLineDescription"
        Me.txtLineDescription.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtLineDescription.Tag = ""
        Me.txtLineDescription.Text = "ErrorDescription"
        Me.txtLineDescription.Top = 0.125!
        Me.txtLineDescription.Width = 5.0!
        '
        'lblFamilyID
        '
        Me.lblFamilyID.Height = 0.2291667!
        Me.lblFamilyID.HyperLink = Nothing
        Me.lblFamilyID.Left = 2.75!
        Me.lblFamilyID.Name = "lblFamilyID"
        Me.lblFamilyID.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblFamilyID.Tag = ""
        Me.lblFamilyID.Text = "Family ID"
        Me.lblFamilyID.Top = 0.375!
        Me.lblFamilyID.Width = 1.083333!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.BackColor = System.Drawing.Color.White
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'CDD801AReport_PreExportError
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from []"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMemberID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLineDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents txtFirstName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents lblChildName As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line487 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line488 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lblFamilyName As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblMemberID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtLineDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblFamilyID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
