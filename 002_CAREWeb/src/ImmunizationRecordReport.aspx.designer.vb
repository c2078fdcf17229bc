Option Strict Off
Option Explicit On

Partial Public Class ImmunizationRecordReport_Copy
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImmunizationRecordReport_Copy))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.CheckBox19.Width = 0.6769999!
        '
        'CheckBox20
        '
        Me.CheckBox20.Height = 0.157!
        Me.CheckBox20.Left = 0.479!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = "font-size: 5pt; font-weight: bold; ddo-char-set: 1"
        Me.CheckBox20.Text = "Other"
        Me.CheckBox20.Top = 5.417!
        Me.CheckBox20.Width = 0.5210001!
        '
        'CheckBox29
        '
        Me.CheckBox29.Height = 0.157!
        Me.CheckBox29.Left = 6.854!
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Style = "font-size: 5pt; font-weight: bold; ddo-char-set: 1"
        Me.CheckBox29.Text = ""
        Me.CheckBox29.Top = 5.208!
        Me.CheckBox29.Width = 0.1349996!
        '
        'CheckBox16
        '
        Me.CheckBox16.Height = 0.157!
        Me.CheckBox16.Left = 6.719!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = "font-size: 5pt; font-weight: bold; ddo-char-set: 1"
        Me.CheckBox16.Text = ""
        Me.CheckBox16.Top = 2.408!
        Me.CheckBox16.Width = 0.1349997!
        '
        'CheckBox30
        '
        Me.CheckBox30.Height = 0.157!
        Me.CheckBox30.Left = 6.854!
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Style = "font-size: 5pt; font-weight: bold; ddo-char-set: 1"
        Me.CheckBox30.Text = ""
        Me.CheckBox30.Top = 3.15!
        Me.CheckBox30.Width = 0.1349997!
        '
        'CheckBox31
        '
        Me.CheckBox31.Height = 0.157!
        Me.CheckBox31.Left = 6.719!
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Style = "font-size: 5pt; font-weight: bold; ddo-char-set: 1"
        Me.CheckBox31.Text = ""
        Me.CheckBox31.Top = 2.542!
        Me.CheckBox31.Width = 0.1349997!
        '
        'CheckBox32
        '
        Me.CheckBox32.Height = 0.157!
        Me.CheckBox32.Left = 6.854!
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Style = "font-size: 5pt; font-weight: bold; ddo-char-set: 1"
        Me.CheckBox32.Text = ""
        Me.CheckBox32.Top = 3.54!
        Me.CheckBox32.Width = 0.1349997!
        '
        'CheckBox33
        '
        Me.CheckBox33.Height = 0.157!
        Me.CheckBox33.Left = 6.896!
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Style = "font-size: 5pt; font-weight: bold; ddo-char-set: 1"
        Me.CheckBox33.Text = ""
        Me.CheckBox33.Top = 4.04!
        Me.CheckBox33.Width = 0.1349997!
        '
        'CheckBox34
        '
        Me.CheckBox34.Height = 0.157!
        Me.CheckBox34.Left = 6.896!
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Style = "font-size: 5pt; font-weight: bold; ddo-char-set: 1"
        Me.CheckBox34.Text = ""
        Me.CheckBox34.Top = 4.17!
        Me.CheckBox34.Width = 0.1349997!
        '
        'CheckBox35
        '
        Me.CheckBox35.Height = 0.157!
        Me.CheckBox35.Left = 6.896!
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Style = "font-size: 5pt; font-weight: bold; ddo-char-set: 1"
        Me.CheckBox35.Text = ""
        Me.CheckBox35.Top = 4.295!
        Me.CheckBox35.Width = 0.1349998!
        '
        'CheckBox36
        '
        Me.CheckBox36.Height = 0.157!
        Me.CheckBox36.Left = 6.854!
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Style = "font-size: 5pt; font-weight: bold; ddo-char-set: 1"
        Me.CheckBox36.Text = ""
        Me.CheckBox36.Top = 4.68!
        Me.CheckBox36.Width = 0.1349997!
        '
        'CheckBox10
        '
        Me.CheckBox10.Height = 0.157!
        Me.CheckBox10.Left = 6.719!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = "font-size: 5pt; font-weight: bold; ddo-char-set: 1"
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 2.666!
        Me.CheckBox10.Width = 0.1349997!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'RecordHeader
        '
        Me.RecordHeader.CanGrow = False
        Me.RecordHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3, Me.Label6})
        Me.RecordHeader.Height = 1.1563!
        Me.RecordHeader.KeepTogether = True
        Me.RecordHeader.Name = "RecordHeader"
        '
        'Label2
        '
        Me.Label2.Height = 0.3333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center"
        Me.Label2.Tag = ""
        Me.Label2.Text = "California School Immunization Record"
        Me.Label2.Top = 0!
        Me.Label2.Width = 8.9583!
        '
        'Label3
        '
        Me.Label3.Height = 0.3333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label3.Tag = ""
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.Top = 0.3333!
        Me.Label3.Width = 8.958299!
        '
        'Label6
        '
        Me.Label6.Height = 0.3333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.0417!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "This record must be completed by school and child care personnel from an immunizat" & _
    "ion record" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "provided by parent or guardian. See reverse side for instructions."
        Me.Label6.Top = 0.8229!
        Me.Label6.Width = 8.958299!
        '
        'RecordFooter
        '
        Me.RecordFooter.Height = 0!
        Me.RecordFooter.Name = "RecordFooter"
        Me.RecordFooter.Visible = False
        '
        'InstructionsHeader
        '
        Me.InstructionsHeader.Height = 0!
        Me.InstructionsHeader.Name = "InstructionsHeader"
        Me.InstructionsHeader.Visible = False
        '
        'InstructionsFooter
        '
        Me.InstructionsFooter.CanGrow = False
        Me.InstructionsFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label7, Me.Label8, Me.Label12, Me.Label14, Me.Label15, Me.Label18, Me.Label20, Me.Label22, Me.Label24, Me.Label26, Me.Label28, Me.Label30, Me.Label31, Me.Label33, Me.Label35, Me.Label37, Me.Label58, Me.Line1, Me.Line2})
        Me.InstructionsFooter.Height = 5.21875!
        Me.InstructionsFooter.KeepTogether = True
        Me.InstructionsFooter.Name = "InstructionsFooter"
        '
        'Label1
        '
        Me.Label1.Height = 0.2604!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0049!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "INSTRUCTIONS FOR SCHOOL OR CHILD CARE STAFF"
        Me.Label1.Top = 0!
        Me.Label1.Width = 8.9063!
        '
        'Label7
        '
        Me.Label7.Height = 0.3021!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "1. Complete child's name and address information section, or ask parent or guardia" & _
    "n to complete this section only.  (The form is not to be sent home or given to pa" & _
    "rents to complete.)"
        Me.Label7.Top = 0.2604!
        Me.Label7.Width = 8.5729!
        '
        'Label8
        '
        Me.Label8.Height = 0.4167!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.Top = 0.625!
        Me.Label8.Width = 8.9688!
        '
        'Label12
        '
        Me.Label12.Height = 0.2917!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.Top = 1.094!
        Me.Label12.Width = 8.3542!
        '
        'Label14
        '
        Me.Label14.Height = 0.1458!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "4. Complete the Documentation and Status of Requirements box."
        Me.Label14.Top = 1.459!
        Me.Label14.Width = 9.0!
        '
        'Label15
        '
        Me.Label15.Height = 0.3125!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.1771!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "A. Fill in date and your signature as the staff memeber who reviewed and transcrib" & _
    "ed the immunization record presented by the parent or guardian.  Check which typ" & _
    "e of record was presented."
        Me.Label15.Top = 1.6048!
        Me.Label15.Width = 8.5208!
        '
        'Label18
        '
        Me.Label18.Height = 0.1667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.1771!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label18.Tag = ""
        Me.Label18.Text = "B. If the child has met all immunization requirements, check box A and write in da" & _
    "te."
        Me.Label18.Top = 1.9173!
        Me.Label18.Width = 8.6667!
        '
        'Label20
        '
        Me.Label20.Height = 0.2917!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.1771!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = resources.GetString("Label20.Text")
        Me.Label20.Top = 2.084!
        Me.Label20.Width = 8.7083!
        '
        'Label22
        '
        Me.Label22.Height = 0.4167!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.1771!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = resources.GetString("Label22.Text")
        Me.Label22.Top = 2.3756!
        Me.Label22.Width = 8.625!
        '
        'Label24
        '
        Me.Label24.Height = 0.2917!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.1771!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = resources.GetString("Label24.Text")
        Me.Label24.Top = 2.7923!
        Me.Label24.Width = 8.1354!
        '
        'Label26
        '
        Me.Label26.Height = 0.2083!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.104!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Applicable only in those jurisdictions where the Tuberculosis Assessment is requir" & _
    "ed for school entry"
        Me.Label26.Top = 3.208!
        Me.Label26.Width = 8.6667!
        '
        'Label28
        '
        Me.Label28.Height = 0.1667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.104!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Personal Beliefs Affidavit to be Signed by Parent or Guardian-Tuberculosis"
        Me.Label28.Top = 3.4684!
        Me.Label28.Width = 8.8021!
        '
        'Label30
        '
        Me.Label30.Height = 0.4375!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.104!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = resources.GetString("Label30.Text")
        Me.Label30.Top = 3.6351!
        Me.Label30.Width = 8.6979!
        '
        'Label31
        '
        Me.Label31.Height = 0.1667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.104!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Creencias Personales: Declaración Jurada Debe ser Firmada por el Padre o la Madre " & _
    "o el Guardián"
        Me.Label31.Top = 4.0726!
        Me.Label31.Width = 8.802097!
        '
        'Label33
        '
        Me.Label33.Height = 0.4375!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.104!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = resources.GetString("Label33.Text")
        Me.Label33.Top = 4.2392!
        Me.Label33.Width = 8.5!
        '
        'Label35
        '
        Me.Label35.Height = 0.2083!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.1456!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = "* Names of all children who are exempt should be maintained on an exempt roster fo" & _
    "r immediate identification in case of disease outbreak in the community."
        Me.Label35.Top = 4.9788!
        Me.Label35.Width = 8.5!
        '
        'Label37
        '
        Me.Label37.Height = 0.1771!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 6.1769!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Date (Fecha)"
        Me.Label37.Top = 4.708!
        Me.Label37.Width = 0.7083!
        '
        'Label58
        '
        Me.Label58.Height = 0.1771!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.1769!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label58.Tag = ""
        Me.Label58.Text = "Signature (Firma)"
        Me.Label58.Top = 4.708!
        Me.Label58.Width = 0.9167!
        '
        'Line1
        '
        Me.Line1.Height = 0.0002999306!
        Me.Line1.Left = 1.1456!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 4.8851!
        Me.Line1.Width = 1.7817!
        Me.Line1.X1 = 1.1456!
        Me.Line1.X2 = 2.9273!
        Me.Line1.Y1 = 4.8851!
        Me.Line1.Y2 = 4.8854!
        '
        'Line2
        '
        Me.Line2.Height = 0.0002999306!
        Me.Line2.Left = 6.9373!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 4.8851!
        Me.Line2.Width = 1.312!
        Me.Line2.X1 = 6.9373!
        Me.Line2.X2 = 8.2493!
        Me.Line2.Y1 = 4.8851!
        Me.Line2.Y2 = 4.8854!
        '
        'LastNameHeader
        '
        Me.LastNameHeader.DataField = "LastName"
        Me.LastNameHeader.Height = 0!
        Me.LastNameHeader.Name = "LastNameHeader"
        '
        'LastNameFooter
        '
        Me.LastNameFooter.Height = 0!
        Me.LastNameFooter.Name = "LastNameFooter"
        '
        'FirstNameHeader
        '
        Me.FirstNameHeader.DataField = "FirstName"
        Me.FirstNameHeader.Height = 0!
        Me.FirstNameHeader.Name = "FirstNameHeader"
        '
        'FirstNameFooter
        '
        Me.FirstNameFooter.Height = 0!
        Me.FirstNameFooter.Name = "FirstNameFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        Me.ChildIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ImmunizationRecordReport_Copy
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReports20" & _
    "00.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptImmunizationRecord]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.95!
        Me.PageSettings.Margins.Right = 0.85!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 9.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.LastNameHeader)
        Me.Sections.Add(Me.FirstNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.InstructionsHeader)
        Me.Sections.Add(Me.RecordHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.RecordFooter)
        Me.Sections.Add(Me.InstructionsFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.FirstNameFooter)
        Me.Sections.Add(Me.LastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" & _
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text260, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStudentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text247, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text239, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text237, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStudentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
