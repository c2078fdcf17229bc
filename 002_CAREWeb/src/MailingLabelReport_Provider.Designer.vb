<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MailingLabelReport_Provider
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ActiveReports Designer
    'This procedure can be modified in the ActiveReports Report Designer. 
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MailingLabelReport_Provider))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProviderAddress1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProviderCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtProviderAddress2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnCount = 3
        Me.Detail1.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail1.ColumnSpacing = CType(0.42!, Single)
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.txtProviderAddress1, Me.txtProviderCityStateZip, Me.txtProviderAddress2})
        Me.Detail1.Height = 1.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.167!
        Me.txtProviderName.Left = 0.1!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left; white-space: nowrap"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "=Trim([ProviderName])"
        Me.txtProviderName.Top = 0.1667!
        Me.txtProviderName.Width = 2.3375!
        '
        'txtProviderAddress1
        '
        Me.txtProviderAddress1.DataField = "Address1"
        Me.txtProviderAddress1.Height = 0.167!
        Me.txtProviderAddress1.Left = 0.1!
        Me.txtProviderAddress1.Name = "txtProviderAddress1"
        Me.txtProviderAddress1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left; white-space: nowrap"
        Me.txtProviderAddress1.Tag = ""
        Me.txtProviderAddress1.Text = "=Trim([Address1])"
        Me.txtProviderAddress1.Top = 0.3333!
        Me.txtProviderAddress1.Width = 2.3375!
        '
        'txtProviderCityStateZip
        '
        Me.txtProviderCityStateZip.DataField = "CityStateZip"
        Me.txtProviderCityStateZip.Height = 0.167!
        Me.txtProviderCityStateZip.Left = 0.1!
        Me.txtProviderCityStateZip.Name = "txtProviderCityStateZip"
        Me.txtProviderCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left; white-space: nowrap"
        Me.txtProviderCityStateZip.Tag = ""
        Me.txtProviderCityStateZip.Text = "=FixCityStateZip([City],[State],[ZipCode])"
        Me.txtProviderCityStateZip.Top = 0.6667!
        Me.txtProviderCityStateZip.Width = 2.3375!
        '
        'txtProviderAddress2
        '
        Me.txtProviderAddress2.DataField = "Address2"
        Me.txtProviderAddress2.Height = 0.167!
        Me.txtProviderAddress2.Left = 0.1!
        Me.txtProviderAddress2.Name = "txtProviderAddress2"
        Me.txtProviderAddress2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left; white-space: nowrap"
        Me.txtProviderAddress2.Tag = ""
        Me.txtProviderAddress2.Text = "=Trim([Address2])"
        Me.txtProviderAddress2.Top = 0.5!
        Me.txtProviderAddress2.Width = 2.3375!
        '
        'MailingLabelReport_Provider
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" & _
            "2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProvider]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal" & _
                    "; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderAddress2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
