<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GroupRightsReport

    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource3 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GroupRightsReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblGroupRightsReport = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtUser = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUserID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDivision = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDivisionAdmin = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLogon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTypeID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtGroupName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblDivAdmin = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDivision = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblUserID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblView = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblLogon = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblGroupRights = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblUserName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line41 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblAdd = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblEdit = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDelete = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblStatus = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblGroupRightsReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUserID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDivision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDivisionAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTypeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDivAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDivision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUserID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLogon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGroupRights, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblGroupRightsReport, Me.Line7, Me.Line8})
        Me.PageHeader.Height = 0.4583333!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblGroupRightsReport
        '
        Me.lblGroupRightsReport.Height = 0.40625!
        Me.lblGroupRightsReport.HyperLink = Nothing
        Me.lblGroupRightsReport.Left = 0!
        Me.lblGroupRightsReport.Name = "lblGroupRightsReport"
        Me.lblGroupRightsReport.Style = "color: #004080; font-size: 24pt; font-weight: bold; text-align: left"
        Me.lblGroupRightsReport.Tag = ""
        Me.lblGroupRightsReport.Text = "Group Rights Report"
        Me.lblGroupRightsReport.Top = 0!
        Me.lblGroupRightsReport.Width = 5.0!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0!
        Me.Line7.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.4166667!
        Me.Line7.Width = 7.770139!
        Me.Line7.X1 = 0.0!
        Me.Line7.X2 = 7.770139!
        Me.Line7.Y1 = 0.4166667!
        Me.Line7.Y2 = 0.4166667!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 0!
        Me.Line8.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.4583333!
        Me.Line8.Width = 7.770139!
        Me.Line8.X1 = 0.0!
        Me.Line8.X2 = 7.770139!
        Me.Line8.Y1 = 0.4583333!
        Me.Line8.Y2 = 0.4583333!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanShrink = True
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtUser, Me.txtUserID, Me.txtDivision, Me.txtDivisionAdmin, Me.txtLogon, Me.txtTypeID, Me.txtStatus})
        Me.Detail1.Height = 0.1666667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtUser
        '
        Me.txtUser.DataField = "FieldName"
        Me.txtUser.Height = 0.1666667!
        Me.txtUser.Left = 0!
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtUser.Tag = ""
        Me.txtUser.Text = "FieldName"
        Me.txtUser.Top = 0!
        Me.txtUser.Width = 3.604167!
        '
        'txtUserID
        '
        Me.txtUserID.DataField = "Field1"
        Me.txtUserID.Height = 0.1666667!
        Me.txtUserID.Left = 3.614583!
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtUserID.Tag = ""
        Me.txtUserID.Text = "Field1"
        Me.txtUserID.Top = 0!
        Me.txtUserID.Width = 0.7083333!
        '
        'txtDivision
        '
        Me.txtDivision.DataField = "Field3"
        Me.txtDivision.Height = 0.1666667!
        Me.txtDivision.Left = 5.302083!
        Me.txtDivision.Name = "txtDivision"
        Me.txtDivision.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtDivision.Tag = ""
        Me.txtDivision.Text = "Field3"
        Me.txtDivision.Top = 0!
        Me.txtDivision.Width = 0.75!
        '
        'txtDivisionAdmin
        '
        Me.txtDivisionAdmin.DataField = "Field4"
        Me.txtDivisionAdmin.Height = 0.1666667!
        Me.txtDivisionAdmin.Left = 6.1875!
        Me.txtDivisionAdmin.Name = "txtDivisionAdmin"
        Me.txtDivisionAdmin.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtDivisionAdmin.Tag = ""
        Me.txtDivisionAdmin.Text = "Field4"
        Me.txtDivisionAdmin.Top = 0!
        Me.txtDivisionAdmin.Width = 0.8333333!
        '
        'txtLogon
        '
        Me.txtLogon.DataField = "Field2"
        Me.txtLogon.Height = 0.1666667!
        Me.txtLogon.Left = 4.427083!
        Me.txtLogon.Name = "txtLogon"
        Me.txtLogon.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtLogon.Tag = ""
        Me.txtLogon.Text = "Field2"
        Me.txtLogon.Top = 0!
        Me.txtLogon.Width = 0.75!
        '
        'txtTypeID
        '
        Me.txtTypeID.DataField = "TypeID"
        Me.txtTypeID.Height = 0.1666667!
        Me.txtTypeID.Left = 2.625!
        Me.txtTypeID.Name = "txtTypeID"
        Me.txtTypeID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtTypeID.Tag = ""
        Me.txtTypeID.Text = "TypeID"
        Me.txtTypeID.Top = 0!
        Me.txtTypeID.Visible = False
        Me.txtTypeID.Width = 0.1666667!
        '
        'txtStatus
        '
        Me.txtStatus.DataField = "InActive"
        Me.txtStatus.Height = 0.1666667!
        Me.txtStatus.Left = 7.083333!
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtStatus.Tag = ""
        Me.txtStatus.Text = "InActive"
        Me.txtStatus.Top = 0!
        Me.txtStatus.Width = 0.5833333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0!
        Me.Line16.Width = 7.759722!
        Me.Line16.X1 = 0.0!
        Me.Line16.X2 = 7.759722!
        Me.Line16.Y1 = 0.0!
        Me.Line16.Y2 = 0.0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; " &
    "font-weight: normal"
        Me.ReportInfo1.Top = 0.05!
        Me.ReportInfo1.Width = 3.0!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.552!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.05!
        Me.ReportInfo2.Width = 3.125!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanShrink = True
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtGroupName})
        Me.GroupHeader1.DataField = "GroupID"
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 0.2604167!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'txtGroupName
        '
        Me.txtGroupName.DataField = "GroupName"
        Me.txtGroupName.Height = 0.2604167!
        Me.txtGroupName.Left = 0!
        Me.txtGroupName.Name = "txtGroupName"
        Me.txtGroupName.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.txtGroupName.Tag = ""
        Me.txtGroupName.Text = "GroupName"
        Me.txtGroupName.Top = 0!
        Me.txtGroupName.Width = 2.875!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.BackColor = System.Drawing.Color.White
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BackColor = System.Drawing.Color.White
        Me.GroupHeader2.CanShrink = True
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblDivAdmin, Me.lblDivision, Me.lblUserID, Me.lblView, Me.lblLogon, Me.lblGroupRights, Me.lblUserName, Me.Line41, Me.lblAdd, Me.lblEdit, Me.lblDelete, Me.lblStatus})
        Me.GroupHeader2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader2.Height = 0.1763889!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'lblDivAdmin
        '
        Me.lblDivAdmin.Height = 0.15625!
        Me.lblDivAdmin.HyperLink = Nothing
        Me.lblDivAdmin.Left = 5.302083!
        Me.lblDivAdmin.Name = "lblDivAdmin"
        Me.lblDivAdmin.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblDivAdmin.Tag = ""
        Me.lblDivAdmin.Text = "Div Admin"
        Me.lblDivAdmin.Top = 0.009722223!
        Me.lblDivAdmin.Width = 0.6979167!
        '
        'lblDivision
        '
        Me.lblDivision.Height = 0.15625!
        Me.lblDivision.HyperLink = Nothing
        Me.lblDivision.Left = 4.427083!
        Me.lblDivision.Name = "lblDivision"
        Me.lblDivision.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblDivision.Tag = ""
        Me.lblDivision.Text = "Division"
        Me.lblDivision.Top = 0.009722223!
        Me.lblDivision.Width = 0.7083333!
        '
        'lblUserID
        '
        Me.lblUserID.Height = 0.15625!
        Me.lblUserID.HyperLink = Nothing
        Me.lblUserID.Left = 3.614583!
        Me.lblUserID.Name = "lblUserID"
        Me.lblUserID.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblUserID.Tag = ""
        Me.lblUserID.Text = "User ID"
        Me.lblUserID.Top = 0.009722223!
        Me.lblUserID.Width = 0.6458333!
        '
        'lblView
        '
        Me.lblView.Height = 0.15625!
        Me.lblView.HyperLink = Nothing
        Me.lblView.Left = 3.614583!
        Me.lblView.Name = "lblView"
        Me.lblView.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblView.Tag = ""
        Me.lblView.Text = "View"
        Me.lblView.Top = 0.009722223!
        Me.lblView.Width = 0.6243055!
        '
        'lblLogon
        '
        Me.lblLogon.Height = 0.1659722!
        Me.lblLogon.HyperLink = Nothing
        Me.lblLogon.Left = 6.1875!
        Me.lblLogon.Name = "lblLogon"
        Me.lblLogon.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblLogon.Tag = ""
        Me.lblLogon.Text = "Logon"
        Me.lblLogon.Top = 0.009722223!
        Me.lblLogon.Width = 0.6041667!
        '
        'lblGroupRights
        '
        Me.lblGroupRights.Height = 0.15625!
        Me.lblGroupRights.HyperLink = Nothing
        Me.lblGroupRights.Left = 0!
        Me.lblGroupRights.Name = "lblGroupRights"
        Me.lblGroupRights.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblGroupRights.Tag = ""
        Me.lblGroupRights.Text = "Group Rights"
        Me.lblGroupRights.Top = 0.01041667!
        Me.lblGroupRights.Width = 0.9159722!
        '
        'lblUserName
        '
        Me.lblUserName.Height = 0.1555556!
        Me.lblUserName.HyperLink = Nothing
        Me.lblUserName.Left = 0!
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblUserName.Tag = ""
        Me.lblUserName.Text = "User Name"
        Me.lblUserName.Top = 0.01041667!
        Me.lblUserName.Width = 0.9166667!
        '
        'Line41
        '
        Me.Line41.Height = 0!
        Me.Line41.Left = 0!
        Me.Line41.LineWeight = 0.0!
        Me.Line41.Name = "Line41"
        Me.Line41.Tag = ""
        Me.Line41.Top = 0.1666667!
        Me.Line41.Width = 7.625!
        Me.Line41.X1 = 0.0!
        Me.Line41.X2 = 7.625!
        Me.Line41.Y1 = 0.1666667!
        Me.Line41.Y2 = 0.1666667!
        '
        'lblAdd
        '
        Me.lblAdd.Height = 0.15625!
        Me.lblAdd.HyperLink = Nothing
        Me.lblAdd.Left = 4.427083!
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblAdd.Tag = ""
        Me.lblAdd.Text = "Add"
        Me.lblAdd.Top = 0.009722223!
        Me.lblAdd.Width = 0.6458333!
        '
        'lblEdit
        '
        Me.lblEdit.Height = 0.15625!
        Me.lblEdit.HyperLink = Nothing
        Me.lblEdit.Left = 5.302083!
        Me.lblEdit.Name = "lblEdit"
        Me.lblEdit.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblEdit.Tag = ""
        Me.lblEdit.Text = "Edit"
        Me.lblEdit.Top = 0.009722223!
        Me.lblEdit.Width = 0.7076389!
        '
        'lblDelete
        '
        Me.lblDelete.Height = 0.15625!
        Me.lblDelete.HyperLink = Nothing
        Me.lblDelete.Left = 6.1875!
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblDelete.Tag = ""
        Me.lblDelete.Text = "Delete"
        Me.lblDelete.Top = 0.009722223!
        Me.lblDelete.Width = 0.6875!
        '
        'lblStatus
        '
        Me.lblStatus.Height = 0.15625!
        Me.lblStatus.HyperLink = Nothing
        Me.lblStatus.Left = 7.083333!
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblStatus.Tag = ""
        Me.lblStatus.Text = "Status"
        Me.lblStatus.Top = 0.009722223!
        Me.lblStatus.Width = 0.4895833!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.BackColor = System.Drawing.Color.White
        Me.GroupFooter2.CanShrink = True
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.506758!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; " &
    "font-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.04166666!
        Me.Label119.Width = 0.7565833!
        '
        'GroupRightsReport
        '
        Me.MasterReport = False
        OleDBDataSource3.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        OleDBDataSource3.SQL = "Select * from [qrptGroupRights]"
        Me.DataSource = OleDBDataSource3
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.3!
        Me.PageSettings.Margins.Right = 0.3!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.7701!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: nor" &
                "mal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style:" &
                " italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblGroupRightsReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUserID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDivision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDivisionAdmin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTypeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDivAdmin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDivision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUserID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLogon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGroupRights, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtUser As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtUserID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDivision As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDivisionAdmin As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtLogon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblGroupRightsReport As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtGroupName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents lblDivAdmin As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblDivision As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblUserID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblView As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblLogon As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblGroupRights As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblUserName As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line41 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lblAdd As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblEdit As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblDelete As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblStatus As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
