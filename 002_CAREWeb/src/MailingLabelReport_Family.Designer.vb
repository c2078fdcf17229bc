<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MailingLabelReport_Family
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer. 
    'Do not modify it using the code editor.
    <Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource2 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MailingLabelReport_Family))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPrimaryName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddress2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCityStateZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SortValueHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortValueFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PrimaryLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PrimaryLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PrimaryFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PrimaryFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtPrimaryName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityStateZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnCount = 3
        Me.Detail1.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail1.ColumnSpacing = 0.42!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPrimaryName, Me.txtFamilyAddress1, Me.txtFamilyAddress2, Me.txtCityStateZipCode})
        Me.Detail1.Height = 1.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtPrimaryName
        '
        Me.txtPrimaryName.CanShrink = True
        Me.txtPrimaryName.DataField = "FamilyName"
        Me.txtPrimaryName.Height = 0.1667!
        Me.txtPrimaryName.Left = 0.1!
        Me.txtPrimaryName.Name = "txtPrimaryName"
        Me.txtPrimaryName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtPrimaryName.Tag = ""
        Me.txtPrimaryName.Text = "=fixname([PrimaryFirstName],[PrimaryLastName])"
        Me.txtPrimaryName.Top = 0.1667!
        Me.txtPrimaryName.Width = 2.1375!
        '
        'txtFamilyAddress1
        '
        Me.txtFamilyAddress1.CanShrink = True
        Me.txtFamilyAddress1.DataField = "Address1"
        Me.txtFamilyAddress1.Height = 0.1667!
        Me.txtFamilyAddress1.Left = 0.1!
        Me.txtFamilyAddress1.Name = "txtFamilyAddress1"
        Me.txtFamilyAddress1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtFamilyAddress1.Tag = ""
        Me.txtFamilyAddress1.Text = "=Trim([FamilyAddress1])"
        Me.txtFamilyAddress1.Top = 0.3333!
        Me.txtFamilyAddress1.Width = 2.1375!
        '
        'txtFamilyAddress2
        '
        Me.txtFamilyAddress2.CanShrink = True
        Me.txtFamilyAddress2.DataField = "Address2"
        Me.txtFamilyAddress2.Height = 0.1667!
        Me.txtFamilyAddress2.Left = 0.1!
        Me.txtFamilyAddress2.Name = "txtFamilyAddress2"
        Me.txtFamilyAddress2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtFamilyAddress2.Tag = ""
        Me.txtFamilyAddress2.Text = "=Trim([FamilyAddress2])"
        Me.txtFamilyAddress2.Top = 0.5!
        Me.txtFamilyAddress2.Width = 2.1375!
        '
        'txtCityStateZipCode
        '
        Me.txtCityStateZipCode.CanShrink = True
        Me.txtCityStateZipCode.DataField = "CityStateZip"
        Me.txtCityStateZipCode.Height = 0.1667!
        Me.txtCityStateZipCode.Left = 0.1!
        Me.txtCityStateZipCode.Name = "txtCityStateZipCode"
        Me.txtCityStateZipCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtCityStateZipCode.Tag = ""
        Me.txtCityStateZipCode.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZipCode])"
        Me.txtCityStateZipCode.Top = 0.6667!
        Me.txtCityStateZipCode.Width = 2.1375!
        '
        'SortValueHeader
        '
        Me.SortValueHeader.Height = 0.0!
        Me.SortValueHeader.Name = "SortValueHeader"
        '
        'SortValueFooter
        '
        Me.SortValueFooter.Height = 0.0!
        Me.SortValueFooter.Name = "SortValueFooter"
        '
        'PrimaryLastNameHeader
        '
        Me.PrimaryLastNameHeader.Height = 0.0!
        Me.PrimaryLastNameHeader.Name = "PrimaryLastNameHeader"
        '
        'PrimaryLastNameFooter
        '
        Me.PrimaryLastNameFooter.Height = 0.0!
        Me.PrimaryLastNameFooter.Name = "PrimaryLastNameFooter"
        '
        'PrimaryFirstNameHeader
        '
        Me.PrimaryFirstNameHeader.Height = 0.0!
        Me.PrimaryFirstNameHeader.Name = "PrimaryFirstNameHeader"
        '
        'PrimaryFirstNameFooter
        '
        Me.PrimaryFirstNameFooter.Height = 0.0!
        Me.PrimaryFirstNameFooter.Name = "PrimaryFirstNameFooter"
        '
        'MailingLabelReport_Family
        '
        Me.MasterReport = False
        OleDBDataSource2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\User1\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        OleDBDataSource2.SQL = "Select * from [qrptFamily]"
        Me.DataSource = OleDBDataSource2
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperName = "Custom paper"
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.SortValueHeader)
        Me.Sections.Add(Me.PrimaryLastNameHeader)
        Me.Sections.Add(Me.PrimaryFirstNameHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PrimaryFirstNameFooter)
        Me.Sections.Add(Me.PrimaryLastNameFooter)
        Me.Sections.Add(Me.SortValueFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtPrimaryName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents txtPrimaryName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyAddress2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SortValueHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortValueFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PrimaryLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PrimaryLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PrimaryFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PrimaryFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
End Class
