' Lays out an ActiveReports section report that prints authorization errors as a landscape table,
' with each record shown as a pair of rows comparing CARE values with LRS values. The constructor
' builds every section and control through InitializeComponent. Records are bound by the DataField
' names, so the data source must supply columns with those names. A new group starts whenever
' ExceptionType changes between consecutive records, so records must arrive ordered by that field
' for each type to appear once.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

''' <summary>
''' The designer rewrites InitializeComponent, so layout changes belong in the designer, not in
''' hand edits there.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Stage1Invoicing_AuthorizationErrorReport
 Inherits GrapeCity.ActiveReports.SectionReport

 ''' <summary>
 ''' InitializeComponent creates every control and section, so until it runs all of the WithEvents
 ''' fields below are Nothing.
 ''' </summary>
 Public Sub New()
  InitializeComponent()
 End Sub

 ''' <summary>
 ''' No cleanup of its own is needed because the class holds only designer-created controls.
 ''' </summary>
 Protected Overloads Overrides Sub Dispose(disposing As Boolean)
  MyBase.Dispose(disposing)
 End Sub

 ''' <summary>
 ''' Header labels share Left and Width with the detail text boxes below, so a column must move
 ''' with its label. Full-width controls use 10.5 in: 11 in landscape paper less two 0.25 in
 ''' margins.
 ''' </summary>
 Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
 ''' <summary>
 ''' Each record prints two rows in the same columns: local values at top 0, LRS-prefixed fields
 ''' about 0.27 in lower, labelled "CARE:" and "LRS:".
 ''' </summary>
 Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
 ''' <summary>
 ''' Zero height, so it adds no space.
 ''' </summary>
 Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

 <System.Diagnostics.DebuggerStepThrough()> _
 Private Sub InitializeComponent()
  Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Stage1Invoicing_AuthorizationErrorReport))
  Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
  Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
  Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
  Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
  Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
  Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
  Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
  Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
  Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
  Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
  Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
  Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
  Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
  Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
  Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
  Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
  Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
  Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
  Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
  Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
  Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
  Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
  Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
  Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
  Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
  Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
  Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
  Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
  Me.ExceptionTypeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
  Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
  Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
  CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
  CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
  '
  'PageHeader
  '
  Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label3, Me.Label4, Me.Label6, Me.Label9, Me.Label11, Me.Label12, Me.Label14, Me.Line2})
  Me.PageHeader.Height = 0.6291671!
  Me.PageHeader.Name = "PageHeader"
  '
  'Label1
  '
  Me.Label1.Height = 0.283!
  Me.Label1.HyperLink = Nothing
  Me.Label1.Left = 0.0!
  Me.Label1.Name = "Label1"
  Me.Label1.Style = "font-size: 14.25pt; font-weight: bold"
  Me.Label1.Text = "Stage 1 Invoicing Authorization Errors"
  Me.Label1.Top = 0.0!
  Me.Label1.Width = 10.5!
  '
  'Label3
  '
  Me.Label3.Height = 0.2!
  Me.Label3.HyperLink = Nothing
  Me.Label3.Left = 4.472001!
  Me.Label3.Name = "Label3"
  Me.Label3.Style = ""
  Me.Label3.Text = "Case Number"
  Me.Label3.Top = 0.368!
  Me.Label3.Width = 1.062!
  '
  'Label4
  '
  Me.Label4.Height = 0.2!
  Me.Label4.HyperLink = Nothing
  Me.Label4.Left = 5.835001!
  Me.Label4.Name = "Label4"
  Me.Label4.Style = ""
  Me.Label4.Text = "Child Name"
  Me.Label4.Top = 0.368!
  Me.Label4.Width = 2.353!
  '
  'Label6
  '
  Me.Label6.Height = 0.2!
  Me.Label6.HyperLink = Nothing
  Me.Label6.Left = 5.534!
  Me.Label6.Name = "Label6"
  Me.Label6.Style = ""
  Me.Label6.Text = "PID"
  Me.Label6.Top = 0.368!
  Me.Label6.Width = 0.3010001!
  '
  'Label9
  '
  Me.Label9.Height = 0.2!
  Me.Label9.HyperLink = Nothing
  Me.Label9.Left = 9.344001!
  Me.Label9.Name = "Label9"
  Me.Label9.Style = ""
  Me.Label9.Text = "Stop Date"
  Me.Label9.Top = 0.368!
  Me.Label9.Width = 1.156!
  '
  'Label11
  '
  Me.Label11.Height = 0.2!
  Me.Label11.HyperLink = Nothing
  Me.Label11.Left = 0.73!
  Me.Label11.Name = "Label11"
  Me.Label11.Style = ""
  Me.Label11.Text = "Family ID"
  Me.Label11.Top = 0.368!
  Me.Label11.Width = 0.677!
  '
  'Label12
  '
  Me.Label12.Height = 0.2!
  Me.Label12.HyperLink = Nothing
  Me.Label12.Left = 1.407!
  Me.Label12.Name = "Label12"
  Me.Label12.Style = ""
  Me.Label12.Text = "Participant Name"
  Me.Label12.Top = 0.368!
  Me.Label12.Width = 3.065!
  '
  'Label14
  '
  Me.Label14.Height = 0.2!
  Me.Label14.HyperLink = Nothing
  Me.Label14.Left = 8.188001!
  Me.Label14.Name = "Label14"
  Me.Label14.Style = ""
  Me.Label14.Text = "Start Date"
  Me.Label14.Top = 0.368!
  Me.Label14.Width = 1.156!
  '
  'Detail
  '
  Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.TextBox1, Me.Label5, Me.Label7, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13})
  Me.Detail.Height = 0.625!
  Me.Detail.Name = "Detail"
  '
  'Line1
  '
  Me.Line1.Height = 0.0!
  Me.Line1.Left = 0.0!
  Me.Line1.LineWeight = 1.0!
  Me.Line1.Name = "Line1"
  Me.Line1.Top = 0.553!
  Me.Line1.Width = 10.5!
  Me.Line1.X1 = 0.0!
  Me.Line1.X2 = 10.5!
  Me.Line1.Y1 = 0.553!
  Me.Line1.Y2 = 0.553!
  '
  'TextBox1
  '
  Me.TextBox1.DataField = "FamilyID"
  Me.TextBox1.Height = 0.1979167!
  Me.TextBox1.Left = 0.73!
  Me.TextBox1.Name = "TextBox1"
  Me.TextBox1.Text = Nothing
  Me.TextBox1.Top = 0.002000004!
  Me.TextBox1.Width = 0.677!
  '
  'Label5
  '
  Me.Label5.Height = 0.2!
  Me.Label5.HyperLink = Nothing
  Me.Label5.Left = 0.0!
  Me.Label5.Name = "Label5"
  Me.Label5.Style = ""
  Me.Label5.Text = "CARE:"
  Me.Label5.Top = 0.0!
  Me.Label5.Width = 0.6770001!
  '
  'Label7
  '
  Me.Label7.Height = 0.2!
  Me.Label7.HyperLink = Nothing
  Me.Label7.Left = 0.0!
  Me.Label7.Name = "Label7"
  Me.Label7.Style = ""
  Me.Label7.Text = "LRS:"
  Me.Label7.Top = 0.2690001!
  Me.Label7.Width = 0.6770001!
  '
  'TextBox2
  '
  Me.TextBox2.DataField = "PrimaryParentName"
  Me.TextBox2.Height = 0.1979167!
  Me.TextBox2.Left = 1.407!
  Me.TextBox2.Name = "TextBox2"
  Me.TextBox2.Text = Nothing
  Me.TextBox2.Top = 0.0!
  Me.TextBox2.Width = 3.065!
  '
  'TextBox3
  '
  Me.TextBox3.DataField = "CaseNumber"
  Me.TextBox3.Height = 0.1979167!
  Me.TextBox3.Left = 4.472!
  Me.TextBox3.Name = "TextBox3"
  Me.TextBox3.Text = Nothing
  Me.TextBox3.Top = 0.001999974!
  Me.TextBox3.Width = 1.062!
  '
  'TextBox4
  '
  Me.TextBox4.DataField = "PID"
  Me.TextBox4.Height = 0.1979167!
  Me.TextBox4.Left = 5.534!
  Me.TextBox4.Name = "TextBox4"
  Me.TextBox4.Text = Nothing
  Me.TextBox4.Top = 0.0!
  Me.TextBox4.Width = 0.3010001!
  '
  'TextBox5
  '
  Me.TextBox5.DataField = "ChildName"
  Me.TextBox5.Height = 0.1979167!
  Me.TextBox5.Left = 5.835001!
  Me.TextBox5.Name = "TextBox5"
  Me.TextBox5.Text = Nothing
  Me.TextBox5.Top = 0.001999974!
  Me.TextBox5.Width = 2.353!
  '
  'TextBox6
  '
  Me.TextBox6.DataField = "StartDate"
  Me.TextBox6.Height = 0.1979167!
  Me.TextBox6.Left = 8.188001!
  Me.TextBox6.Name = "TextBox6"
  Me.TextBox6.Text = Nothing
  Me.TextBox6.Top = 0.0!
  Me.TextBox6.Width = 1.156!
  '
  'TextBox7
  '
  Me.TextBox7.DataField = "StopDate"
  Me.TextBox7.Height = 0.1979167!
  Me.TextBox7.Left = 9.344001!
  Me.TextBox7.Name = "TextBox7"
  Me.TextBox7.Text = Nothing
  Me.TextBox7.Top = 0.0!
  Me.TextBox7.Width = 1.156!
  '
  'TextBox8
  '
  Me.TextBox8.DataField = "ParticipantName"
  Me.TextBox8.Height = 0.1979167!
  Me.TextBox8.Left = 1.407!
  Me.TextBox8.Name = "TextBox8"
  Me.TextBox8.Text = Nothing
  Me.TextBox8.Top = 0.267!
  Me.TextBox8.Width = 3.065!
  '
  'TextBox9
  '
  Me.TextBox9.DataField = "LRSCaseNumber"
  Me.TextBox9.Height = 0.1979167!
  Me.TextBox9.Left = 4.472!
  Me.TextBox9.Name = "TextBox9"
  Me.TextBox9.Text = Nothing
  Me.TextBox9.Top = 0.269!
  Me.TextBox9.Width = 1.062!
  '
  'TextBox10
  '
  Me.TextBox10.DataField = "LRSPID"
  Me.TextBox10.Height = 0.1979167!
  Me.TextBox10.Left = 5.534!
  Me.TextBox10.Name = "TextBox10"
  Me.TextBox10.Text = Nothing
  Me.TextBox10.Top = 0.267!
  Me.TextBox10.Width = 0.3010001!
  '
  'TextBox11
  '
  Me.TextBox11.DataField = "LRSChildName"
  Me.TextBox11.Height = 0.1979167!
  Me.TextBox11.Left = 5.835!
  Me.TextBox11.Name = "TextBox11"
  Me.TextBox11.Text = Nothing
  Me.TextBox11.Top = 0.269!
  Me.TextBox11.Width = 2.353!
  '
  'TextBox12
  '
  Me.TextBox12.DataField = "LRSStartDate"
  Me.TextBox12.Height = 0.1979167!
  Me.TextBox12.Left = 8.188!
  Me.TextBox12.Name = "TextBox12"
  Me.TextBox12.Text = Nothing
  Me.TextBox12.Top = 0.267!
  Me.TextBox12.Width = 1.156!
  '
  'TextBox13
  '
  Me.TextBox13.DataField = "LRSStopDate"
  Me.TextBox13.Height = 0.1979167!
  Me.TextBox13.Left = 9.344!
  Me.TextBox13.Name = "TextBox13"
  Me.TextBox13.Text = Nothing
  Me.TextBox13.Top = 0.267!
  Me.TextBox13.Width = 1.156!
  '
  'PageFooter
  '
  Me.PageFooter.Height = 0.0!
  Me.PageFooter.Name = "PageFooter"
  '
  'Label2
  '
  Me.Label2.DataField = "ExceptionType"
  Me.Label2.Height = 0.2!
  Me.Label2.HyperLink = Nothing
  Me.Label2.Left = 0.0!
  Me.Label2.Name = "Label2"
  Me.Label2.Style = "font-size: 9.75pt; font-style: italic; font-weight: bold"
  Me.Label2.Text = ""
  Me.Label2.Top = 0.0!
  Me.Label2.Width = 10.5!
  '
  'ExceptionTypeHeader
  '
  Me.ExceptionTypeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2})
  Me.ExceptionTypeHeader.DataField = "ExceptionType"
  Me.ExceptionTypeHeader.Name = "ExceptionTypeHeader"
  '
  'GroupFooter1
  '
  Me.GroupFooter1.Height = 0.0!
  Me.GroupFooter1.Name = "GroupFooter1"
  '
  'Line2
  '
  Me.Line2.Height = 0.0!
  Me.Line2.Left = 0.73!
  Me.Line2.LineWeight = 1.0!
  Me.Line2.Name = "Line2"
  Me.Line2.Top = 0.568!
  Me.Line2.Width = 9.77!
  Me.Line2.X1 = 0.73!
  Me.Line2.X2 = 10.5!
  Me.Line2.Y1 = 0.568!
  Me.Line2.Y2 = 0.568!
  '
  'Stage1Invoicing_AuthorizationErrorReport
  '
  Me.MasterReport = False
  Me.PageSettings.Margins.Bottom = 0.5!
  Me.PageSettings.Margins.Left = 0.25!
  Me.PageSettings.Margins.Right = 0.25!
  Me.PageSettings.Margins.Top = 0.5!
  Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
  Me.PageSettings.PaperHeight = 11.0!
  Me.PageSettings.PaperWidth = 8.5!
  Me.PrintWidth = 10.5!
  Me.Sections.Add(Me.PageHeader)
  Me.Sections.Add(Me.ExceptionTypeHeader)
  Me.Sections.Add(Me.Detail)
  Me.Sections.Add(Me.GroupFooter1)
  Me.Sections.Add(Me.PageFooter)
  Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
           "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
  Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
  Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Head" &
           "ing2", "Normal"))
  Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
  CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

 End Sub
 ''' <summary>
 ''' Label1 is the report title, and Label3 to Label14 are the column headings. Label2 sits in the
 ''' group header and is bound to ExceptionType.
 ''' </summary>
 Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
 Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
 Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
 Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
 Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
 Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
 Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
 Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
 Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
 ''' <summary>
 ''' Line1 is drawn at 0.553 in, below both rows of a record and inside the 0.625 in detail height,
 ''' so it separates one record from the next.
 ''' </summary>
 Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
 ''' <summary>
 ''' TextBox1 to TextBox7 form the CARE row. TextBox8 to TextBox13 form the LRS row, which has no
 ''' family ID box. Under the "Participant Name" heading, the CARE row shows PrimaryParentName and
 ''' the LRS row shows ParticipantName.
 ''' </summary>
 Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
 Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
 Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
 Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
 Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
 Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
 Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
 Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
 Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
 Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
 Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
 Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
 Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
 Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
 Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
 ''' <summary>
 ''' Each group starts with the record's ExceptionType in bold italic.
 ''' </summary>
 Private WithEvents ExceptionTypeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
 ''' <summary>
 ''' Zero height, so each group ends without adding any space.
 ''' </summary>
 Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
 ''' <summary>
 ''' This line sits in the page header at 0.568 in and runs from 0.73 to 10.5 in. It underlines the
 ''' headings from Family ID onward and leaves the CARE/LRS label column unruled.
 ''' </summary>
 Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
