<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyCountReport
	Inherits GrapeCity.ActiveReports.SectionReport

	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'IMPORTANT: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim ChildDataSource As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyCountReport))
      Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
      Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
      Me.Text31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtChildAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtChildProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtChildStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
      Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
      Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
      Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
      Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
      Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.Text45 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Text47 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.txtProviderCountTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.lblProviderCountTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.ChildLabelHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.lblChildProgram = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.lblChildStatus = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.ChildLabelFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.GroupByHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
      Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtGroupSelection = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.GroupByFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.GroupByChildAgeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.GroupByChildAgeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      Me.PrimaryLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.PrimaryLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      Me.ProviderCountHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.ProviderCountFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      CType(Me.Text31,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.txtChildID,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.txtChildAge,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.txtChildProgram,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.txtChildStatus,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox14,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox15,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox16,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Label4,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.lblTitle,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Text45,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Label46,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Text47,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Label48,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.txtProviderCountTotal,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.lblProviderCountTotal,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Label1,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Label2,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Label3,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.lblChildProgram,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.lblChildStatus,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Label6,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Label7,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox7,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Label8,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox8,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox9,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox10,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Label9,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Label10,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox13,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.txtGroupSelection,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Label11,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Label12,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox11,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox12,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.TextBox17,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me.Label13,System.ComponentModel.ISupportInitialize).BeginInit
      CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
      '
      'PageHeader
      '
      Me.PageHeader.BackColor = System.Drawing.Color.White
      Me.PageHeader.Height = 0!
      Me.PageHeader.Name = "PageHeader"
      '
      'Detail
      '
      Me.Detail.BackColor = System.Drawing.Color.White
      Me.Detail.CanGrow = false
      Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text31, Me.txtChildID, Me.txtChildAge, Me.txtChildProgram, Me.txtChildStatus, Me.TextBox14, Me.TextBox15, Me.TextBox16})
      Me.Detail.Height = 0.1666667!
      Me.Detail.KeepTogether = true
      Me.Detail.Name = "Detail"
      '
      'Text31
      '
      Me.Text31.DataField = "=[LastName] + "", "" + [FirstName]"
      Me.Text31.Height = 0.1666667!
      Me.Text31.Left = 2!
      Me.Text31.Name = "Text31"
      Me.Text31.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.Text31.Tag = ""
      Me.Text31.Text = "=[LastName] & "", "" & [Firstname]"
      Me.Text31.Top = 0!
      Me.Text31.Width = 2.291667!
      '
      'txtChildID
      '
      Me.txtChildID.CanGrow = false
      Me.txtChildID.DataField = "ChildID"
      Me.txtChildID.Height = 0.1666667!
      Me.txtChildID.Left = 1.40625!
      Me.txtChildID.Name = "txtChildID"
      Me.txtChildID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.txtChildID.Tag = ""
      Me.txtChildID.Text = "ChildID"
      Me.txtChildID.Top = 0!
      Me.txtChildID.Width = 0.5472222!
      '
      'txtChildAge
      '
      Me.txtChildAge.CanGrow = false
      Me.txtChildAge.DataField = "ChildAge"
      Me.txtChildAge.Height = 0.1666667!
      Me.txtChildAge.Left = 4.333333!
      Me.txtChildAge.Name = "txtChildAge"
      Me.txtChildAge.OutputFormat = resources.GetString("txtChildAge.OutputFormat")
      Me.txtChildAge.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _
          "-align: left; ddo-char-set: 1"
      Me.txtChildAge.Tag = ""
      Me.txtChildAge.Text = "ChildAge"
      Me.txtChildAge.Top = 0!
      Me.txtChildAge.Width = 0.5833333!
      '
      'txtChildProgram
      '
      Me.txtChildProgram.CanGrow = false
      Me.txtChildProgram.DataField = "ProgramName"
      Me.txtChildProgram.Height = 0.1666667!
      Me.txtChildProgram.Left = 5.166667!
      Me.txtChildProgram.Name = "txtChildProgram"
      Me.txtChildProgram.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _
          "-align: left; ddo-char-set: 1"
      Me.txtChildProgram.Tag = ""
      Me.txtChildProgram.Text = "ProgramName"
      Me.txtChildProgram.Top = 0!
      Me.txtChildProgram.Width = 1.833333!
      '
      'txtChildStatus
      '
      Me.txtChildStatus.CanGrow = false
      Me.txtChildStatus.DataField = "ChildStatus"
      Me.txtChildStatus.Height = 0.1666667!
      Me.txtChildStatus.Left = 7.041667!
      Me.txtChildStatus.Name = "txtChildStatus"
      Me.txtChildStatus.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text"& _
          "-align: left; ddo-char-set: 1"
      Me.txtChildStatus.Tag = ""
      Me.txtChildStatus.Text = "ChildStatus"
      Me.txtChildStatus.Top = 0!
      Me.txtChildStatus.Width = 0.7083333!
      '
      'TextBox14
      '
      Me.TextBox14.DataField = "ChildCountTotal"
      Me.TextBox14.Height = 0.1666667!
      Me.TextBox14.Left = 0!
      Me.TextBox14.Name = "TextBox14"
      Me.TextBox14.Style = "background-color: LightBlue; color: Black; font-size: 8pt; font-weight: normal; "& _
          "text-align: left; ddo-char-set: 1"
      Me.TextBox14.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
      Me.TextBox14.Tag = ""
      Me.TextBox14.Text = "ChildCountTotal"
      Me.TextBox14.Top = 0!
      Me.TextBox14.Visible = false
      Me.TextBox14.Width = 0.24!
      '
      'TextBox15
      '
      Me.TextBox15.DataField = "FamilyCountTotal"
      Me.TextBox15.Height = 0.1666667!
      Me.TextBox15.Left = 0.25!
      Me.TextBox15.Name = "TextBox15"
      Me.TextBox15.Style = "background-color: LightBlue; color: Black; font-size: 8pt; font-weight: normal; t"& _
          "ext-align: left; ddo-char-set: 1"
      Me.TextBox15.Tag = ""
      Me.TextBox15.Text = "FamilyCountTotal"
      Me.TextBox15.Top = 0!
      Me.TextBox15.Visible = false
      Me.TextBox15.Width = 0.25!
      '
      'TextBox16
      '
      Me.TextBox16.DataField = "ProviderCountTotal"
      Me.TextBox16.Height = 0.1666667!
      Me.TextBox16.Left = 0.5!
      Me.TextBox16.Name = "TextBox16"
      Me.TextBox16.Style = "background-color: LightBlue; color: Black; font-size: 8pt; font-weight: normal; t"& _
          "ext-align: left; ddo-char-set: 1"
      Me.TextBox16.Tag = ""
      Me.TextBox16.Text = "ProviderCountTotal"
      Me.TextBox16.Top = 0!
      Me.TextBox16.Visible = false
      Me.TextBox16.Width = 0.271!
      '
      'PageFooter
      '
      Me.PageFooter.BackColor = System.Drawing.Color.White
      Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label4})
      Me.PageFooter.Name = "PageFooter"
      '
      'Line32
      '
      Me.Line32.Height = 0!
      Me.Line32.Left = 0!
      Me.Line32.LineWeight = 0!
      Me.Line32.Name = "Line32"
      Me.Line32.Tag = ""
      Me.Line32.Top = 0!
      Me.Line32.Width = 7.832639!
      Me.Line32.X1 = 0!
      Me.Line32.X2 = 7.832639!
      Me.Line32.Y1 = 0!
      Me.Line32.Y2 = 0!
      '
      'ReportInfo1
      '
      Me.ReportInfo1.CanShrink = true
      Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
      Me.ReportInfo1.Height = 0.2!
      Me.ReportInfo1.Left = 0!
      Me.ReportInfo1.Name = "ReportInfo1"
      Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo"& _
          "nt-weight: normal"
      Me.ReportInfo1.Top = 0.0417!
      Me.ReportInfo1.Width = 3.1667!
      '
      'ReportInfo2
      '
      Me.ReportInfo2.CanShrink = true
      Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
      Me.ReportInfo2.Height = 0.2!
      Me.ReportInfo2.Left = 4.708!
      Me.ReportInfo2.Name = "ReportInfo2"
      Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo"& _
          "nt-weight: normal; text-align: right"
      Me.ReportInfo2.Top = 0.0417!
      Me.ReportInfo2.Width = 3.125!
      '
      'Label4
      '
      Me.Label4.Height = 0.1563!
      Me.Label4.HyperLink = Nothing
      Me.Label4.Left = 3.33335!
      Me.Label4.Name = "Label4"
      Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo"& _
          "nt-weight: normal; text-align: center; text-decoration: none"
      Me.Label4.Tag = ""
      Me.Label4.Text = "CARE "
      Me.Label4.Top = 0.042!
      Me.Label4.Width = 1.2083!
      '
      'ReportHeader
      '
      Me.ReportHeader.BackColor = System.Drawing.Color.White
      Me.ReportHeader.CanGrow = false
      Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20})
      Me.ReportHeader.Height = 0.5416667!
      Me.ReportHeader.Name = "ReportHeader"
      '
      'lblTitle
      '
      Me.lblTitle.Height = 0.4166667!
      Me.lblTitle.HyperLink = Nothing
      Me.lblTitle.Left = 0!
      Me.lblTitle.Name = "lblTitle"
      Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size: "& _
          "24pt; font-weight: bold; text-align: left"
      Me.lblTitle.Tag = ""
      Me.lblTitle.Text = "Family Count "
      Me.lblTitle.Top = 0!
      Me.lblTitle.Width = 4.020833!
      '
      'Line19
      '
      Me.Line19.Height = 0!
      Me.Line19.Left = 0!
      Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
      Me.Line19.LineWeight = 2!
      Me.Line19.Name = "Line19"
      Me.Line19.Tag = ""
      Me.Line19.Top = 0.4583333!
      Me.Line19.Width = 7.832639!
      Me.Line19.X1 = 0!
      Me.Line19.X2 = 7.832639!
      Me.Line19.Y1 = 0.4583333!
      Me.Line19.Y2 = 0.4583333!
      '
      'Line20
      '
      Me.Line20.Height = 0!
      Me.Line20.Left = 0.0006944445!
      Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
      Me.Line20.LineWeight = 2!
      Me.Line20.Name = "Line20"
      Me.Line20.Tag = ""
      Me.Line20.Top = 0.5!
      Me.Line20.Width = 7.832639!
      Me.Line20.X1 = 0.0006944445!
      Me.Line20.X2 = 7.833333!
      Me.Line20.Y1 = 0.5!
      Me.Line20.Y2 = 0.5!
      '
      'ReportFooter
      '
      Me.ReportFooter.BackColor = System.Drawing.Color.White
      Me.ReportFooter.CanGrow = false
      Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line13, Me.Text45, Me.Label46, Me.Text47, Me.Label48, Me.txtProviderCountTotal, Me.lblProviderCountTotal})
      Me.ReportFooter.Height = 0.6666667!
      Me.ReportFooter.Name = "ReportFooter"
      '
      'Line13
      '
      Me.Line13.Height = 0!
      Me.Line13.Left = 0!
      Me.Line13.LineWeight = 0!
      Me.Line13.Name = "Line13"
      Me.Line13.Tag = ""
      Me.Line13.Top = 0.01041667!
      Me.Line13.Width = 7.832639!
      Me.Line13.X1 = 0!
      Me.Line13.X2 = 7.832639!
      Me.Line13.Y1 = 0.01041667!
      Me.Line13.Y2 = 0.01041667!
      '
      'Text45
      '
      Me.Text45.CanGrow = false
      Me.Text45.DataField = "ChildCountTotal"
      Me.Text45.Height = 0.1666667!
      Me.Text45.Left = 1.583333!
      Me.Text45.Name = "Text45"
      Me.Text45.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _
          "align: left"
      Me.Text45.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
      Me.Text45.Tag = ""
      Me.Text45.Text = "ChildCountTotal"
      Me.Text45.Top = 0.04166667!
      Me.Text45.Width = 0.875!
      '
      'Label46
      '
      Me.Label46.Height = 0.1666667!
      Me.Label46.HyperLink = Nothing
      Me.Label46.Left = 0!
      Me.Label46.Name = "Label46"
      Me.Label46.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration"& _
          ": underline"
      Me.Label46.Tag = ""
      Me.Label46.Text = "Total Number of Children:"
      Me.Label46.Top = 0.04166667!
      Me.Label46.Width = 1.541667!
      '
      'Text47
      '
      Me.Text47.CanGrow = false
      Me.Text47.DataField = "FamilyCountTotal"
      Me.Text47.Height = 0.1666667!
      Me.Text47.Left = 1.583333!
      Me.Text47.Name = "Text47"
      Me.Text47.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a"& _
          "lign: left"
      Me.Text47.Tag = ""
      Me.Text47.Text = "FamilyCountTotal"
      Me.Text47.Top = 0.25!
      Me.Text47.Width = 1.291667!
      '
      'Label48
      '
      Me.Label48.Height = 0.1666667!
      Me.Label48.HyperLink = Nothing
      Me.Label48.Left = 0!
      Me.Label48.Name = "Label48"
      Me.Label48.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration"& _
          ": underline"
      Me.Label48.Tag = ""
      Me.Label48.Text = "Total Number of Families:"
      Me.Label48.Top = 0.25!
      Me.Label48.Width = 1.5!
      '
      'txtProviderCountTotal
      '
      Me.txtProviderCountTotal.CanGrow = false
      Me.txtProviderCountTotal.DataField = "ProviderCountTotal"
      Me.txtProviderCountTotal.Height = 0.1666667!
      Me.txtProviderCountTotal.Left = 1.583333!
      Me.txtProviderCountTotal.Name = "txtProviderCountTotal"
      Me.txtProviderCountTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _
          "t-align: left"
      Me.txtProviderCountTotal.Tag = ""
      Me.txtProviderCountTotal.Text = "ProviderCountTotal"
      Me.txtProviderCountTotal.Top = 0.4583333!
      Me.txtProviderCountTotal.Width = 1.291667!
      '
      'lblProviderCountTotal
      '
      Me.lblProviderCountTotal.Height = 0.1666667!
      Me.lblProviderCountTotal.HyperLink = Nothing
      Me.lblProviderCountTotal.Left = 0!
      Me.lblProviderCountTotal.Name = "lblProviderCountTotal"
      Me.lblProviderCountTotal.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decorati"& _
          "on: underline"
      Me.lblProviderCountTotal.Tag = ""
      Me.lblProviderCountTotal.Text = "Total Number of Providers:"
      Me.lblProviderCountTotal.Top = 0.4583333!
      Me.lblProviderCountTotal.Width = 1.5!
      '
      'ChildLabelHeader
      '
      Me.ChildLabelHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.lblChildProgram, Me.lblChildStatus, Me.Line1})
      Me.ChildLabelHeader.KeepTogether = true
      Me.ChildLabelHeader.Name = "ChildLabelHeader"
      '
      'Label1
      '
      Me.Label1.Height = 0.1667!
      Me.Label1.HyperLink = Nothing
      Me.Label1.Left = 1.3854!
      Me.Label1.Name = "Label1"
      Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration"& _
          ": none"
      Me.Label1.Tag = ""
      Me.Label1.Text = "Child ID"
      Me.Label1.Top = 0.0417!
      Me.Label1.Width = 0.5472!
      '
      'Label2
      '
      Me.Label2.Height = 0.1667!
      Me.Label2.HyperLink = Nothing
      Me.Label2.Left = 1.9792!
      Me.Label2.Name = "Label2"
      Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration"& _
          ": none"
      Me.Label2.Tag = ""
      Me.Label2.Text = "Child Name"
      Me.Label2.Top = 0.0417!
      Me.Label2.Width = 1.7917!
      '
      'Label3
      '
      Me.Label3.Height = 0.1667!
      Me.Label3.HyperLink = Nothing
      Me.Label3.Left = 4.3021!
      Me.Label3.Name = "Label3"
      Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration"& _
          ": none"
      Me.Label3.Tag = ""
      Me.Label3.Text = "Child Age"
      Me.Label3.Top = 0.0417!
      Me.Label3.Width = 0.5833!
      '
      'lblChildProgram
      '
      Me.lblChildProgram.Height = 0.1667!
      Me.lblChildProgram.HyperLink = Nothing
      Me.lblChildProgram.Left = 5.1458!
      Me.lblChildProgram.Name = "lblChildProgram"
      Me.lblChildProgram.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoratio"& _
          "n: none"
      Me.lblChildProgram.Tag = ""
      Me.lblChildProgram.Text = "Child Program"
      Me.lblChildProgram.Top = 0.0417!
      Me.lblChildProgram.Width = 0.9167!
      '
      'lblChildStatus
      '
      Me.lblChildStatus.Height = 0.1667!
      Me.lblChildStatus.HyperLink = Nothing
      Me.lblChildStatus.Left = 7.0313!
      Me.lblChildStatus.Name = "lblChildStatus"
      Me.lblChildStatus.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoratio"& _
          "n: none"
      Me.lblChildStatus.Tag = ""
      Me.lblChildStatus.Text = "Child Status"
      Me.lblChildStatus.Top = 0.0417!
      Me.lblChildStatus.Width = 0.7083!
      '
      'Line1
      '
      Me.Line1.Height = 0!
      Me.Line1.Left = 0!
      Me.Line1.LineWeight = 0!
      Me.Line1.Name = "Line1"
      Me.Line1.Tag = ""
      Me.Line1.Top = 0.2292!
      Me.Line1.Width = 7.832639!
      Me.Line1.X1 = 0!
      Me.Line1.X2 = 7.832639!
      Me.Line1.Y1 = 0.2292!
      Me.Line1.Y2 = 0.2292!
      '
      'ChildLabelFooter
      '
      Me.ChildLabelFooter.Height = 0!
      Me.ChildLabelFooter.Name = "ChildLabelFooter"
      Me.ChildLabelFooter.Visible = false
      '
      'FamilyIDHeader
      '
      Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.Line2, Me.Line3})
      Me.FamilyIDHeader.DataField = "FamilyID"
      Me.FamilyIDHeader.Name = "FamilyIDHeader"
      '
      'Label6
      '
      Me.Label6.Height = 0.1667!
      Me.Label6.HyperLink = Nothing
      Me.Label6.Left = 0.3333!
      Me.Label6.Name = "Label6"
      Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration"& _
          ": none"
      Me.Label6.Tag = ""
      Me.Label6.Text = "Family:"
      Me.Label6.Top = 0.0417!
      Me.Label6.Width = 0.5!
      '
      'TextBox1
      '
      Me.TextBox1.CanGrow = false
      Me.TextBox1.DataField = "FamilyID"
      Me.TextBox1.Height = 0.1666667!
      Me.TextBox1.Left = 0.875!
      Me.TextBox1.Name = "TextBox1"
      Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.TextBox1.Tag = ""
      Me.TextBox1.Text = "FamilyID"
      Me.TextBox1.Top = 0.0417!
      Me.TextBox1.Width = 0.5417!
      '
      'TextBox2
      '
      Me.TextBox2.DataField = "=[PrimaryLastName] + "", "" + [PrimaryFirstName]"
      Me.TextBox2.Height = 0.1667!
      Me.TextBox2.Left = 1.4583!
      Me.TextBox2.Name = "TextBox2"
      Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.TextBox2.Tag = ""
      Me.TextBox2.Text = "=[PrimaryLastName] & "", "" & [primaryfirstname]"
      Me.TextBox2.Top = 0.0417!
      Me.TextBox2.Width = 2.6667!
      '
      'TextBox3
      '
      Me.TextBox3.DataField = "=[Address1] + ""  "" + [Address2]"
      Me.TextBox3.Height = 0.1667!
      Me.TextBox3.Left = 4.2083!
      Me.TextBox3.Name = "TextBox3"
      Me.TextBox3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.TextBox3.Tag = ""
      Me.TextBox3.Text = "=[Address1] & ""  "" & [Address2]"
      Me.TextBox3.Top = 0.0417!
      Me.TextBox3.Width = 2.375!
      '
      'TextBox4
      '
      Me.TextBox4.DataField = "PrimaryPhone"
      Me.TextBox4.Height = 0.1666667!
      Me.TextBox4.Left = 6.6042!
      Me.TextBox4.Name = "TextBox4"
      Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.TextBox4.Tag = ""
      Me.TextBox4.Text = "=FormatField([PrimaryPhone],""PhoneNumber"")"
      Me.TextBox4.Top = 0.0417!
      Me.TextBox4.Width = 0.9583!
      '
      'Line2
      '
      Me.Line2.Height = 0!
      Me.Line2.Left = 0!
      Me.Line2.LineWeight = 0!
      Me.Line2.Name = "Line2"
      Me.Line2.Tag = ""
      Me.Line2.Top = 0!
      Me.Line2.Width = 7.832639!
      Me.Line2.X1 = 0!
      Me.Line2.X2 = 7.832639!
      Me.Line2.Y1 = 0!
      Me.Line2.Y2 = 0!
      '
      'Line3
      '
      Me.Line3.Height = 0!
      Me.Line3.Left = 0!
      Me.Line3.LineWeight = 0!
      Me.Line3.Name = "Line3"
      Me.Line3.Tag = ""
      Me.Line3.Top = 0.2396!
      Me.Line3.Width = 7.832639!
      Me.Line3.X1 = 0!
      Me.Line3.X2 = 7.832639!
      Me.Line3.Y1 = 0.2396!
      Me.Line3.Y2 = 0.2396!
      '
      'FamilyIDFooter
      '
      Me.FamilyIDFooter.CanGrow = false
      Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label7, Me.TextBox7})
      Me.FamilyIDFooter.Height = 0.2083!
      Me.FamilyIDFooter.KeepTogether = true
      Me.FamilyIDFooter.Name = "FamilyIDFooter"
      '
      'Label7
      '
      Me.Label7.Height = 0.1563!
      Me.Label7.HyperLink = Nothing
      Me.Label7.Left = 1!
      Me.Label7.Name = "Label7"
      Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify; text-decorat"& _
          "ion: underline"
      Me.Label7.Tag = ""
      Me.Label7.Text = "Children By Family"
      Me.Label7.Top = 0.0417!
      Me.Label7.Width = 1.1667!
      '
      'TextBox7
      '
      Me.TextBox7.CanGrow = false
      Me.TextBox7.DataField = "ChildID"
      Me.TextBox7.DistinctField = "ChildID"
      Me.TextBox7.Height = 0.1667!
      Me.TextBox7.Left = 2.4583!
      Me.TextBox7.Name = "TextBox7"
      Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.TextBox7.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
      Me.TextBox7.SummaryGroup = "FamilyIDHeader"
      Me.TextBox7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
      Me.TextBox7.Tag = ""
      Me.TextBox7.Text = "=County([ChildID])"
      Me.TextBox7.Top = 0.0417!
      Me.TextBox7.Width = 0.875!
      '
      'ProviderIDHeader
      '
      Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.TextBox8, Me.TextBox9, Me.TextBox10})
      Me.ProviderIDHeader.DataField = "ProviderID"
      Me.ProviderIDHeader.Height = 0.33!
      Me.ProviderIDHeader.Name = "ProviderIDHeader"
      '
      'Label8
      '
      Me.Label8.Height = 0.1667!
      Me.Label8.HyperLink = Nothing
      Me.Label8.Left = 0.0417!
      Me.Label8.Name = "Label8"
      Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration"& _
          ": none"
      Me.Label8.Tag = ""
      Me.Label8.Text = "Provider:"
      Me.Label8.Top = 0.125!
      Me.Label8.Width = 0.5521!
      '
      'TextBox8
      '
      Me.TextBox8.CanGrow = false
      Me.TextBox8.DataField = "ProviderName"
      Me.TextBox8.Height = 0.1667!
      Me.TextBox8.Left = 0.7083!
      Me.TextBox8.Name = "TextBox8"
      Me.TextBox8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.TextBox8.Tag = ""
      Me.TextBox8.Text = "ProviderName"
      Me.TextBox8.Top = 0.125!
      Me.TextBox8.Width = 2.6667!
      '
      'TextBox9
      '
      Me.TextBox9.DataField = "=[ProviderAddress1] + ""  "" + [ProviderAddress2]"
      Me.TextBox9.Height = 0.1667!
      Me.TextBox9.Left = 3.4167!
      Me.TextBox9.Name = "TextBox9"
      Me.TextBox9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.TextBox9.Tag = ""
      Me.TextBox9.Text = "=[ProviderAddress1] & ""  "" & [ProviderAddress2]"
      Me.TextBox9.Top = 0.125!
      Me.TextBox9.Width = 3.1667!
      '
      'TextBox10
      '
      Me.TextBox10.DataField = "ProviderPhone"
      Me.TextBox10.Height = 0.1667!
      Me.TextBox10.Left = 6.6042!
      Me.TextBox10.Name = "TextBox10"
      Me.TextBox10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.TextBox10.Tag = ""
      Me.TextBox10.Text = "=FormatField([ProviderPhone],""PhoneNumber"")"
      Me.TextBox10.Top = 0.125!
      Me.TextBox10.Width = 0.9792!
      '
      'ProviderIDFooter
      '
      Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label9, Me.Label10, Me.TextBox5, Me.TextBox6})
      Me.ProviderIDFooter.Height = 0.375!
      Me.ProviderIDFooter.Name = "ProviderIDFooter"
      '
      'Label9
      '
      Me.Label9.Height = 0.1667!
      Me.Label9.HyperLink = Nothing
      Me.Label9.Left = 0.0417!
      Me.Label9.Name = "Label9"
      Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify; text-decorat"& _
          "ion: underline"
      Me.Label9.Tag = ""
      Me.Label9.Text = "Families By Provider"
      Me.Label9.Top = 0!
      Me.Label9.Width = 1.333!
      '
      'Label10
      '
      Me.Label10.Height = 0.1667!
      Me.Label10.HyperLink = Nothing
      Me.Label10.Left = 0.0417!
      Me.Label10.Name = "Label10"
      Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify; text-decorat"& _
          "ion: underline"
      Me.Label10.Tag = ""
      Me.Label10.Text = "Children By Provider"
      Me.Label10.Top = 0.2083!
      Me.Label10.Width = 1.333!
      '
      'TextBox5
      '
      Me.TextBox5.CanGrow = false
      Me.TextBox5.DataField = "FamilyCountByProvider"
      Me.TextBox5.Height = 0.1667!
      Me.TextBox5.Left = 1.5!
      Me.TextBox5.Name = "TextBox5"
      Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.TextBox5.Tag = ""
      Me.TextBox5.Text = "FamilyCountByProvider"
      Me.TextBox5.Top = 0!
      Me.TextBox5.Width = 1.0833!
      '
      'TextBox6
      '
      Me.TextBox6.CanGrow = false
      Me.TextBox6.DataField = "ChildID"
      Me.TextBox6.DistinctField = "ChildID"
      Me.TextBox6.Height = 0.1666667!
      Me.TextBox6.Left = 1.5!
      Me.TextBox6.Name = "TextBox6"
      Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.TextBox6.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
      Me.TextBox6.SummaryGroup = "ProviderIDHeader"
      Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
      Me.TextBox6.Tag = ""
      Me.TextBox6.Text = "=Count([ChildID])"
      Me.TextBox6.Top = 0.2083!
      Me.TextBox6.Width = 1.0833!
      '
      'GroupByHeader
      '
      Me.GroupByHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.TextBox13, Me.txtGroupSelection})
      Me.GroupByHeader.DataField = "GroupBy"
      Me.GroupByHeader.Height = 0.3333!
      Me.GroupByHeader.Name = "GroupByHeader"
      '
      'Shape1
      '
      Me.Shape1.BackColor = System.Drawing.Color.Silver
      Me.Shape1.Height = 0.3333!
      Me.Shape1.Left = 0!
      Me.Shape1.LineWeight = 0!
      Me.Shape1.Name = "Shape1"
      Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), Nothing, Nothing, Nothing, Nothing)
      Me.Shape1.Top = 0!
      Me.Shape1.Width = 7.8333!
      '
      'TextBox13
      '
      Me.TextBox13.DataField = "GroupBy"
      Me.TextBox13.Height = 0.2083!
      Me.TextBox13.Left = 1.7083!
      Me.TextBox13.Name = "TextBox13"
      Me.TextBox13.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
      Me.TextBox13.Tag = ""
      Me.TextBox13.Text = "GroupBy"
      Me.TextBox13.Top = 0.0417!
      Me.TextBox13.Width = 6.0833!
      '
      'txtGroupSelection
      '
      Me.txtGroupSelection.DataField = "GroupByName"
      Me.txtGroupSelection.Height = 0.2083!
      Me.txtGroupSelection.Left = 0.0417!
      Me.txtGroupSelection.Name = "txtGroupSelection"
      Me.txtGroupSelection.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
      Me.txtGroupSelection.Tag = ""
      Me.txtGroupSelection.Text = "GroupByName"
      Me.txtGroupSelection.Top = 0.0417!
      Me.txtGroupSelection.Width = 1.625!
      '
      'GroupByFooter
      '
      Me.GroupByFooter.CanGrow = false
      Me.GroupByFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.Label12, Me.TextBox11, Me.TextBox12})
      Me.GroupByFooter.Height = 0.5!
      Me.GroupByFooter.KeepTogether = true
      Me.GroupByFooter.Name = "GroupByFooter"
      '
      'Label11
      '
      Me.Label11.Height = 0.1667!
      Me.Label11.HyperLink = Nothing
      Me.Label11.Left = 0!
      Me.Label11.Name = "Label11"
      Me.Label11.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify; text-decorat"& _
          "ion: underline"
      Me.Label11.Tag = ""
      Me.Label11.Text = "Children By Group"
      Me.Label11.Top = 0.0833!
      Me.Label11.Width = 1.2083!
      '
      'Label12
      '
      Me.Label12.Height = 0.1563!
      Me.Label12.HyperLink = Nothing
      Me.Label12.Left = 0!
      Me.Label12.Name = "Label12"
      Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify; text-decorat"& _
          "ion: underline"
      Me.Label12.Tag = ""
      Me.Label12.Text = "Families By Group"
      Me.Label12.Top = 0.2917!
      Me.Label12.Width = 1.2083!
      '
      'TextBox11
      '
      Me.TextBox11.CanGrow = false
      Me.TextBox11.DataField = "FamilyCountByGroup"
      Me.TextBox11.Height = 0.1667!
      Me.TextBox11.Left = 1.25!
      Me.TextBox11.Name = "TextBox11"
      Me.TextBox11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.TextBox11.Tag = ""
      Me.TextBox11.Text = "FamilyCountByGroup"
      Me.TextBox11.Top = 0.2917!
      Me.TextBox11.Width = 1.2917!
      '
      'TextBox12
      '
      Me.TextBox12.CanGrow = false
      Me.TextBox12.DataField = "ChildCountByGroup"
      Me.TextBox12.Height = 0.1667!
      Me.TextBox12.Left = 1.25!
      Me.TextBox12.Name = "TextBox12"
      Me.TextBox12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.TextBox12.Tag = ""
      Me.TextBox12.Text = "ChildCountByGroup"
      Me.TextBox12.Top = 0.0833!
      Me.TextBox12.Width = 1.2917!
      '
      'GroupByChildAgeHeader
      '
      Me.GroupByChildAgeHeader.DataField = "GroupByChildAge"
      Me.GroupByChildAgeHeader.Height = 0!
      Me.GroupByChildAgeHeader.Name = "GroupByChildAgeHeader"
      '
      'GroupByChildAgeFooter
      '
      Me.GroupByChildAgeFooter.Height = 0!
      Me.GroupByChildAgeFooter.Name = "GroupByChildAgeFooter"
      '
      'ProviderNameHeader
      '
      Me.ProviderNameHeader.DataField = "ProviderName"
      Me.ProviderNameHeader.Height = 0!
      Me.ProviderNameHeader.Name = "ProviderNameHeader"
      '
      'ProviderNameFooter
      '
      Me.ProviderNameFooter.Height = 0!
      Me.ProviderNameFooter.Name = "ProviderNameFooter"
      '
      'PrimaryLastNameHeader
      '
      Me.PrimaryLastNameHeader.DataField = "PrimaryLastName"
      Me.PrimaryLastNameHeader.Height = 0!
      Me.PrimaryLastNameHeader.Name = "PrimaryLastNameHeader"
      '
      'PrimaryLastNameFooter
      '
      Me.PrimaryLastNameFooter.Height = 0!
      Me.PrimaryLastNameFooter.Name = "PrimaryLastNameFooter"
      '
      'ProviderCountHeader
      '
      Me.ProviderCountHeader.Height = 0!
      Me.ProviderCountHeader.Name = "ProviderCountHeader"
      '
      'ProviderCountFooter
      '
      Me.ProviderCountFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox17, Me.Label13})
      Me.ProviderCountFooter.Height = 0.2083!
      Me.ProviderCountFooter.Name = "ProviderCountFooter"
      '
      'TextBox17
      '
      Me.TextBox17.CanGrow = false
      Me.TextBox17.DataField = "ProviderCountByGroup"
      Me.TextBox17.Height = 0.1667!
      Me.TextBox17.Left = 1.25!
      Me.TextBox17.Name = "TextBox17"
      Me.TextBox17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set"& _
          ": 1"
      Me.TextBox17.Tag = ""
      Me.TextBox17.Text = "ProviderCountByGroup"
      Me.TextBox17.Top = 0!
      Me.TextBox17.Width = 1.2917!
      '
      'Label13
      '
      Me.Label13.Height = 0.1563!
      Me.Label13.HyperLink = Nothing
      Me.Label13.Left = 0!
      Me.Label13.Name = "Label13"
      Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify; text-decorat"& _
          "ion: underline"
      Me.Label13.Tag = ""
      Me.Label13.Text = "Providers By Group"
      Me.Label13.Top = 0!
      Me.Label13.Width = 1.2083!
      '
      'FamilyCountReport
      '
      Me.MasterReport = false
      ChildDataSource.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERep"& _
          "orts2000.mdb"
      ChildDataSource.SQL = "Select * from [qrptFamilyCount]"
      Me.DataSource = ChildDataSource
      Me.PageSettings.Margins.Bottom = 0.5!
      Me.PageSettings.Margins.Left = 0.25!
      Me.PageSettings.Margins.Right = 0.33!
      Me.PageSettings.Margins.Top = 0.5!
      Me.PageSettings.PaperHeight = 11!
      Me.PageSettings.PaperWidth = 8.5!
      Me.PrintWidth = 7.875!
      Me.Script = resources.GetString("$this.Script")
      Me.Sections.Add(Me.ReportHeader)
      Me.Sections.Add(Me.PageHeader)
      Me.Sections.Add(Me.GroupByChildAgeHeader)
      Me.Sections.Add(Me.ProviderCountHeader)
      Me.Sections.Add(Me.GroupByHeader)
      Me.Sections.Add(Me.ProviderNameHeader)
      Me.Sections.Add(Me.ProviderIDHeader)
      Me.Sections.Add(Me.PrimaryLastNameHeader)
      Me.Sections.Add(Me.FamilyIDHeader)
      Me.Sections.Add(Me.ChildLabelHeader)
      Me.Sections.Add(Me.Detail)
      Me.Sections.Add(Me.ChildLabelFooter)
      Me.Sections.Add(Me.FamilyIDFooter)
      Me.Sections.Add(Me.PrimaryLastNameFooter)
      Me.Sections.Add(Me.ProviderIDFooter)
      Me.Sections.Add(Me.ProviderNameFooter)
      Me.Sections.Add(Me.GroupByFooter)
      Me.Sections.Add(Me.ProviderCountFooter)
      Me.Sections.Add(Me.GroupByChildAgeFooter)
      Me.Sections.Add(Me.PageFooter)
      Me.Sections.Add(Me.ReportFooter)
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 1"& _
                  "0pt; color: Black; ddo-char-set: 204", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
      CType(Me.Text31,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.txtChildID,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.txtChildAge,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.txtChildProgram,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.txtChildStatus,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox14,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox15,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox16,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.lblTitle,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Text45,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Label46,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Text47,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Label48,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.txtProviderCountTotal,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.lblProviderCountTotal,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.lblChildProgram,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.lblChildStatus,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox7,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox8,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox9,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox10,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox13,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.txtGroupSelection,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox11,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox12,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.TextBox17,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
      CType(Me,System.ComponentModel.ISupportInitialize).EndInit
   End Sub
   Friend WithEvents Text31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtChildAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtChildProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtChildStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
   Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
   Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
   Friend WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
   Friend WithEvents Text45 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Text47 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents txtProviderCountTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents lblProviderCountTotal As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
   Private WithEvents ChildLabelHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblChildProgram As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblChildStatus As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
   Private WithEvents ChildLabelFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
   Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents GroupByHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
	Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents GroupByFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents GroupByChildAgeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
   Private WithEvents GroupByChildAgeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
   Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
   Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
   Private WithEvents PrimaryLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
   Private WithEvents PrimaryLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
   Private WithEvents txtGroupSelection As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents ProviderCountHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
   Private WithEvents ProviderCountFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
   Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
   Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
   Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
   Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
