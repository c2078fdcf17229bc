<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FamilyCorrespondenceReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'Required by the ActiveReports Designer
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyCorrespondenceReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.NotesDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.EntryDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEntryUserName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.UpdateDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUpdateUserName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblEntered = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblUpdate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.rtxtNotes = New GrapeCity.ActiveReports.SectionReportModel.RichTextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.rtxtFamilyNoteType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotesDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EntryDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntryUserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUpdateUserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEntered, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUpdate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rtxtFamilyNoteType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20, Me.Line18, Me.Label25, Me.Label3, Me.txtFamilyName, Me.txtFamilyID, Me.Label27, Me.Label2})
        Me.PageHeader.Height = 1.215277!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Family Case Notes Report"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 5.833333!
        '
        'Line19
        '
        Me.Line19.Height = 0!
        Me.Line19.Left = 0!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line19.LineWeight = 2!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.4583333!
        Me.Line19.Width = 8.0!
        Me.Line19.X1 = 0!
        Me.Line19.X2 = 8.0!
        Me.Line19.Y1 = 0.4583333!
        Me.Line19.Y2 = 0.4583333!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 0!
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line20.LineWeight = 2!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.5!
        Me.Line20.Width = 8.0!
        Me.Line20.X1 = 0!
        Me.Line20.X2 = 8.0!
        Me.Line20.Y1 = 0.5!
        Me.Line20.Y2 = 0.5!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0!
        Me.Line18.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line18.LineWeight = 1!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 1.208333!
        Me.Line18.Width = 7.958333!
        Me.Line18.X1 = 0!
        Me.Line18.X2 = 7.958333!
        Me.Line18.Y1 = 1.208333!
        Me.Line18.Y2 = 1.208333!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.958!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label25.Tag = "DetachedLabel"
        Me.Label25.Text = "Note"
        Me.Label25.Top = 1.0!
        Me.Label25.Width = 2.666999!
        '
        'Label3
        '
        Me.Label3.Height = 0.2604167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Family:"
        Me.Label3.Top = 0.5833333!
        Me.Label3.Width = 0.84375!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.2083333!
        Me.txtFamilyName.Left = 2.041667!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "12pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode:" &
    " nowrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.625!
        Me.txtFamilyName.Width = 5.791333!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.2083333!
        Me.txtFamilyID.Left = 0.875!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "12pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.625!
        Me.txtFamilyID.Width = 1.083333!
        '
        'Label27
        '
        Me.Label27.Height = 0.2083333!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Date"
        Me.Label27.Top = 1.0!
        Me.Label27.Width = 0.7916667!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.NotesDate, Me.EntryDate, Me.txtEntryUserName, Me.UpdateDate, Me.txtUpdateUserName, Me.lblEntered, Me.lblUpdate, Me.Line36, Me.rtxtNotes, Me.rtxtFamilyNoteType})
        Me.Detail1.Height = 0.6246666!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'NotesDate
        '
        Me.NotesDate.DataField = "NotesDate"
        Me.NotesDate.Height = 0.1666667!
        Me.NotesDate.Left = 0!
        Me.NotesDate.Name = "NotesDate"
        Me.NotesDate.OutputFormat = resources.GetString("NotesDate.OutputFormat")
        Me.NotesDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.NotesDate.Tag = ""
        Me.NotesDate.Text = "NotesDate"
        Me.NotesDate.Top = 0!
        Me.NotesDate.Width = 0.7916667!
        '
        'EntryDate
        '
        Me.EntryDate.DataField = "EntryDate"
        Me.EntryDate.Height = 0.1666667!
        Me.EntryDate.Left = 1.333333!
        Me.EntryDate.Name = "EntryDate"
        Me.EntryDate.OutputFormat = resources.GetString("EntryDate.OutputFormat")
        Me.EntryDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.EntryDate.Tag = ""
        Me.EntryDate.Text = "EntryDate"
        Me.EntryDate.Top = 0.2916667!
        Me.EntryDate.Width = 1.290972!
        '
        'txtEntryUserName
        '
        Me.txtEntryUserName.DataField = "EnteredBy"
        Me.txtEntryUserName.Height = 0.1666667!
        Me.txtEntryUserName.Left = 2.625!
        Me.txtEntryUserName.Name = "txtEntryUserName"
        Me.txtEntryUserName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtEntryUserName.Tag = ""
        Me.txtEntryUserName.Text = "EnteredBy"
        Me.txtEntryUserName.Top = 0.2916667!
        Me.txtEntryUserName.Width = 1.707639!
        '
        'UpdateDate
        '
        Me.UpdateDate.DataField = "UpdateDate"
        Me.UpdateDate.Height = 0.1666667!
        Me.UpdateDate.Left = 5.0!
        Me.UpdateDate.Name = "UpdateDate"
        Me.UpdateDate.OutputFormat = resources.GetString("UpdateDate.OutputFormat")
        Me.UpdateDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.UpdateDate.Tag = ""
        Me.UpdateDate.Text = "UpdateDate"
        Me.UpdateDate.Top = 0.2916667!
        Me.UpdateDate.Width = 1.290972!
        '
        'txtUpdateUserName
        '
        Me.txtUpdateUserName.DataField = "UpdatedBy"
        Me.txtUpdateUserName.Height = 0.1666667!
        Me.txtUpdateUserName.Left = 6.291667!
        Me.txtUpdateUserName.Name = "txtUpdateUserName"
        Me.txtUpdateUserName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtUpdateUserName.Tag = ""
        Me.txtUpdateUserName.Text = "UpdatedBy"
        Me.txtUpdateUserName.Top = 0.2916667!
        Me.txtUpdateUserName.Width = 1.707639!
        '
        'lblEntered
        '
        Me.lblEntered.DataField = ""
        Me.lblEntered.Height = 0.1666667!
        Me.lblEntered.HyperLink = Nothing
        Me.lblEntered.Left = 0.8333333!
        Me.lblEntered.Name = "lblEntered"
        Me.lblEntered.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblEntered.Tag = ""
        Me.lblEntered.Text = "Entered:"
        Me.lblEntered.Top = 0.2916667!
        Me.lblEntered.Width = 0.5!
        '
        'lblUpdate
        '
        Me.lblUpdate.DataField = ""
        Me.lblUpdate.Height = 0.1666667!
        Me.lblUpdate.HyperLink = Nothing
        Me.lblUpdate.Left = 4.5!
        Me.lblUpdate.Name = "lblUpdate"
        Me.lblUpdate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblUpdate.Tag = ""
        Me.lblUpdate.Text = "Updated:"
        Me.lblUpdate.Top = 0.2916667!
        Me.lblUpdate.Width = 0.5!
        '
        'Line36
        '
        Me.Line36.Height = 0!
        Me.Line36.Left = 0!
        Me.Line36.LineWeight = 0!
        Me.Line36.Name = "Line36"
        Me.Line36.Tag = ""
        Me.Line36.Top = 0.5833333!
        Me.Line36.Width = 8.0!
        Me.Line36.X1 = 0!
        Me.Line36.X2 = 8.0!
        Me.Line36.Y1 = 0.5833333!
        Me.Line36.Y2 = 0.5833333!
        '
        'rtxtNotes
        '
        Me.rtxtNotes.AutoReplaceFields = True
        Me.rtxtNotes.DataField = "Notes"
        Me.rtxtNotes.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtxtNotes.Height = 0.24!
        Me.rtxtNotes.Left = 1.958!
        Me.rtxtNotes.Name = "rtxtNotes"
        Me.rtxtNotes.RTF = resources.GetString("rtxtNotes.RTF")
        Me.rtxtNotes.Top = 0.0!
        Me.rtxtNotes.Width = 5.875!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo3, Me.ReportInfo1, Me.Label1})
        Me.PageFooter.Height = 0.292!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 8.0!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 8.0!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 0.0!
        '
        'ReportInfo3
        '
        Me.ReportInfo3.CanShrink = True
        Me.ReportInfo3.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo3.Height = 0.2!
        Me.ReportInfo3.Left = 0!
        Me.ReportInfo3.Name = "ReportInfo3"
        Me.ReportInfo3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal"
        Me.ReportInfo3.Top = 0.09200001!
        Me.ReportInfo3.Width = 3.1667!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 4.833!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo1.Top = 0.09200001!
        Me.ReportInfo1.Width = 3.125!
        '
        'Label1
        '
        Me.Label1.Height = 0.1581666!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.604167!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "CARE"
        Me.Label1.Top = 0.09200001!
        Me.Label1.Width = 0.7916667!
        '
        'Label2
        '
        Me.Label2.Height = 0.2083333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.7920001!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Type"
        Me.Label2.Top = 1.0!
        Me.Label2.Width = 0.7916667!
        '
        'rtxtFamilyNoteType
        '
        Me.rtxtFamilyNoteType.DataField = "FamilyNoteType"
        Me.rtxtFamilyNoteType.Height = 0.1666667!
        Me.rtxtFamilyNoteType.Left = 0.7920001!
        Me.rtxtFamilyNoteType.Name = "rtxtFamilyNoteType"
        Me.rtxtFamilyNoteType.OutputFormat = resources.GetString("rtxtFamilyNoteType.OutputFormat")
        Me.rtxtFamilyNoteType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.rtxtFamilyNoteType.Tag = ""
        Me.rtxtFamilyNoteType.Text = "FamilyNoteType"
        Me.rtxtFamilyNoteType.Top = 0.0!
        Me.rtxtFamilyNoteType.Width = 1.166!
        '
        'FamilyCorrespondenceReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERep" &
    "ort2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNotes]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: " &
            "normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bla" &
            "ck; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bo" &
            "ld; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EntryDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntryUserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUpdateUserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEntered, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUpdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rtxtFamilyNoteType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents NotesDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents EntryDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtEntryUserName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents UpdateDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtUpdateUserName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblEntered As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblUpdate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line36 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents rtxtNotes As GrapeCity.ActiveReports.SectionReportModel.RichTextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents rtxtFamilyNoteType As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
