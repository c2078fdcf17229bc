<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class StaffSignInSheetReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim ADODataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StaffSignInSheetReport))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.Box20 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Text29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line34 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.PageHeaderSection = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.PageFooterSection = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Box13 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Text40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Text3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		CType(Me.Text29, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text40, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.CanGrow = False
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box20, Me.Line21, Me.Line22, Me.Line24, Me.Line25, Me.Line28, Me.Text29, Me.Label31, Me.Line32, Me.Line34, Me.Line36, Me.Line37})
		Me.Detail.Height = 1.708333!
		Me.Detail.KeepTogether = True
		Me.Detail.Name = "Detail"
		'
		'Box20
		'
		Me.Box20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
		Me.Box20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
		Me.Box20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
		Me.Box20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
		Me.Box20.Height = 1.708333!
		Me.Box20.Left = 0!
		Me.Box20.Name = "Box20"
		Me.Box20.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
		Me.Box20.Tag = ""
		Me.Box20.Top = 0!
		Me.Box20.Width = 7.958333!
		'
		'Line21
		'
		Me.Line21.Height = 1.708333!
		Me.Line21.Left = 1.708333!
		Me.Line21.LineWeight = 0!
		Me.Line21.Name = "Line21"
		Me.Line21.Tag = ""
		Me.Line21.Top = 0!
		Me.Line21.Width = 0!
		Me.Line21.X1 = 1.708333!
		Me.Line21.X2 = 1.708333!
		Me.Line21.Y1 = 0!
		Me.Line21.Y2 = 1.708333!
		'
		'Line22
		'
		Me.Line22.Height = 1.708333!
		Me.Line22.Left = 2.96875!
		Me.Line22.LineWeight = 0!
		Me.Line22.Name = "Line22"
		Me.Line22.Tag = ""
		Me.Line22.Top = 0!
		Me.Line22.Width = 0!
		Me.Line22.X1 = 2.96875!
		Me.Line22.X2 = 2.96875!
		Me.Line22.Y1 = 0!
		Me.Line22.Y2 = 1.708333!
		'
		'Line24
		'
		Me.Line24.Height = 1.708333!
		Me.Line24.Left = 4.197917!
		Me.Line24.LineWeight = 0!
		Me.Line24.Name = "Line24"
		Me.Line24.Tag = ""
		Me.Line24.Top = 0!
		Me.Line24.Width = 0!
		Me.Line24.X1 = 4.197917!
		Me.Line24.X2 = 4.197917!
		Me.Line24.Y1 = 0!
		Me.Line24.Y2 = 1.708333!
		'
		'Line25
		'
		Me.Line25.Height = 1.708333!
		Me.Line25.Left = 5.458333!
		Me.Line25.LineWeight = 0!
		Me.Line25.Name = "Line25"
		Me.Line25.Tag = ""
		Me.Line25.Top = 0!
		Me.Line25.Width = 0!
		Me.Line25.X1 = 5.458333!
		Me.Line25.X2 = 5.458333!
		Me.Line25.Y1 = 0!
		Me.Line25.Y2 = 1.708333!
		'
		'Line28
		'
		Me.Line28.Height = 1.708333!
		Me.Line28.Left = 6.708333!
		Me.Line28.LineWeight = 0!
		Me.Line28.Name = "Line28"
		Me.Line28.Tag = ""
		Me.Line28.Top = 0!
		Me.Line28.Width = 0!
		Me.Line28.X1 = 6.708333!
		Me.Line28.X2 = 6.708333!
		Me.Line28.Y1 = 0!
		Me.Line28.Y2 = 1.708333!
		'
		'Text29
		'
		Me.Text29.DataField = "=[LastName]+"", ""+[FirstName]"
		Me.Text29.Height = 1.23125!
		Me.Text29.Left = 0.04166667!
		Me.Text29.Name = "Text29"
		Me.Text29.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
		Me.Text29.Tag = ""
		Me.Text29.Text = "=[LastName]+"", ""+[FirstName]"
		Me.Text29.Top = 0.125!
		Me.Text29.Width = 1.625!
		'
		'Label31
		'
		Me.Label31.Height = 0.2083333!
		Me.Label31.HyperLink = Nothing
		Me.Label31.Left = 1.083333!
		Me.Label31.Name = "Label31"
		Me.Label31.Style = "color: Black; font-weight: normal; text-align: left"
		Me.Label31.Tag = ""
		Me.Label31.Text = "Notes"
		Me.Label31.Top = 1.416667!
		Me.Label31.Width = 0.5!
		'
		'Line32
		'
		Me.Line32.Height = 0!
		Me.Line32.Left = 1.708333!
		Me.Line32.LineWeight = 0!
		Me.Line32.Name = "Line32"
		Me.Line32.Tag = ""
		Me.Line32.Top = 0.3333333!
		Me.Line32.Width = 6.25!
		Me.Line32.X1 = 1.708333!
		Me.Line32.X2 = 7.958333!
		Me.Line32.Y1 = 0.3333333!
		Me.Line32.Y2 = 0.3333333!
		'
		'Line34
		'
		Me.Line34.Height = 0!
		Me.Line34.Left = 1.708333!
		Me.Line34.LineWeight = 0!
		Me.Line34.Name = "Line34"
		Me.Line34.Tag = ""
		Me.Line34.Top = 0.6770833!
		Me.Line34.Width = 6.25!
		Me.Line34.X1 = 1.708333!
		Me.Line34.X2 = 7.958333!
		Me.Line34.Y1 = 0.6770833!
		Me.Line34.Y2 = 0.6770833!
		'
		'Line36
		'
		Me.Line36.Height = 0!
		Me.Line36.Left = 1.708333!
		Me.Line36.LineWeight = 0!
		Me.Line36.Name = "Line36"
		Me.Line36.Tag = ""
		Me.Line36.Top = 1.03125!
		Me.Line36.Width = 6.25!
		Me.Line36.X1 = 1.708333!
		Me.Line36.X2 = 7.958333!
		Me.Line36.Y1 = 1.03125!
		Me.Line36.Y2 = 1.03125!
		'
		'Line37
		'
		Me.Line37.Height = 0!
		Me.Line37.Left = 1.708333!
		Me.Line37.LineWeight = 0!
		Me.Line37.Name = "Line37"
		Me.Line37.Tag = ""
		Me.Line37.Top = 1.375!
		Me.Line37.Width = 6.25!
		Me.Line37.X1 = 1.708333!
		Me.Line37.X2 = 7.958333!
		Me.Line37.Y1 = 1.375!
		Me.Line37.Y2 = 1.375!
		'
		'PageHeaderSection
		'
		Me.PageHeaderSection.Height = 0!
		Me.PageHeaderSection.Name = "PageHeaderSection"
		'
		'PageFooterSection
		'
		Me.PageFooterSection.Height = 0!
		Me.PageFooterSection.Name = "PageFooterSection"
		'
		'GroupHeader1
		'
		Me.GroupHeader1.CanGrow = False
		Me.GroupHeader1.DataField = "AgencyName"
		Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
		Me.GroupHeader1.Height = 0!
		Me.GroupHeader1.Name = "GroupHeader1"
		Me.GroupHeader1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
		'
		'GroupFooter1
		'
		Me.GroupFooter1.CanGrow = False
		Me.GroupFooter1.Height = 0!
		Me.GroupFooter1.KeepTogether = True
		Me.GroupFooter1.Name = "GroupFooter1"
		Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
		'
		'GroupHeader2
		'
		Me.GroupHeader2.CanGrow = False
		Me.GroupHeader2.DataField = "ProviderID"
		Me.GroupHeader2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
		Me.GroupHeader2.Height = 0!
		Me.GroupHeader2.Name = "GroupHeader2"
		'
		'GroupFooter2
		'
		Me.GroupFooter2.Height = 0!
		Me.GroupFooter2.Name = "GroupFooter2"
		'
		'GroupHeader3
		'
		Me.GroupHeader3.CanGrow = False
		Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label7, Me.Label8, Me.txtStartDate, Me.Label11, Me.Text12, Me.Box13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.txtStopDate, Me.Label39, Me.Text40, Me.Text0, Me.Text2, Me.Text3, Me.Label4, Me.txtDate})
		Me.GroupHeader3.DataField = "StartDate"
		Me.GroupHeader3.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
		Me.GroupHeader3.Height = 1.75!
		Me.GroupHeader3.Name = "GroupHeader3"
		Me.GroupHeader3.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
		'
		'Label7
		'
		Me.Label7.Height = 0.15625!
		Me.Label7.HyperLink = Nothing
		Me.Label7.Left = 0!
		Me.Label7.Name = "Label7"
		Me.Label7.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label7.Tag = ""
		Me.Label7.Text = "STAFF WEEKLY SIGN IN/OUT SHEET FOR WEEK OF:"
		Me.Label7.Top = 0.8125!
		Me.Label7.Width = 3.583333!
		'
		'Label8
		'
		Me.Label8.Height = 0.1979167!
		Me.Label8.HyperLink = Nothing
		Me.Label8.Left = 4.448!
		Me.Label8.Name = "Label8"
		Me.Label8.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label8.Tag = ""
		Me.Label8.Text = "To"
		Me.Label8.Top = 0.812!
		Me.Label8.Width = 0.21875!
		'
		'txtStartDate
		'
		Me.txtStartDate.DataField = "StartDate"
		Me.txtStartDate.DistinctField = ""
		Me.txtStartDate.Height = 0.15625!
		Me.txtStartDate.Left = 3.583333!
		Me.txtStartDate.Name = "txtStartDate"
		Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
		Me.txtStartDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
		Me.txtStartDate.SummaryGroup = ""
		Me.txtStartDate.Tag = ""
		Me.txtStartDate.Text = "StartDate"
		Me.txtStartDate.Top = 0.8125!
		Me.txtStartDate.Width = 0.8646672!
		'
		'Label11
		'
		Me.Label11.Height = 0.1979167!
		Me.Label11.HyperLink = Nothing
		Me.Label11.Left = 0!
		Me.Label11.Name = "Label11"
		Me.Label11.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
		Me.Label11.Tag = ""
		Me.Label11.Text = "Center:"
		Me.Label11.Top = 1.145833!
		Me.Label11.Width = 1.072917!
		'
		'Text12
		'
		Me.Text12.DataField = "ProviderName"
		Me.Text12.Height = 0.2083333!
		Me.Text12.Left = 0.5833333!
		Me.Text12.Name = "Text12"
		Me.Text12.Style = "background-color: White; color: Black; font-style: italic; font-weight: bold; te" &
    "xt-align: left"
		Me.Text12.Tag = ""
		Me.Text12.Text = "=[ProviderName]"
		Me.Text12.Top = 1.145833!
		Me.Text12.Width = 4.083333!
		'
		'Box13
		'
		Me.Box13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
		Me.Box13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
		Me.Box13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
		Me.Box13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
		Me.Box13.Height = 0.3333333!
		Me.Box13.Left = 0!
		Me.Box13.Name = "Box13"
		Me.Box13.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
		Me.Box13.Tag = ""
		Me.Box13.Top = 1.395833!
		Me.Box13.Width = 7.958333!
		'
		'Label14
		'
		Me.Label14.Height = 0.1666667!
		Me.Label14.HyperLink = Nothing
		Me.Label14.Left = 0.04166667!
		Me.Label14.Name = "Label14"
		Me.Label14.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label14.Tag = ""
		Me.Label14.Text = "Staff Name"
		Me.Label14.Top = 1.479167!
		Me.Label14.Width = 1.083333!
		'
		'Label15
		'
		Me.Label15.Height = 0.3020833!
		Me.Label15.HyperLink = Nothing
		Me.Label15.Left = 1.75!
		Me.Label15.Name = "Label15"
		Me.Label15.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
		Me.Label15.Tag = ""
		Me.Label15.Text = "Monday_In" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Monday_Out"
		Me.Label15.Top = 1.40625!
		Me.Label15.Width = 1.208333!
		'
		'Label16
		'
		Me.Label16.Height = 0.3020833!
		Me.Label16.HyperLink = Nothing
		Me.Label16.Left = 3.0!
		Me.Label16.Name = "Label16"
		Me.Label16.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
		Me.Label16.Tag = ""
		Me.Label16.Text = "Tuesday_In" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tuesday_Out"
		Me.Label16.Top = 1.395833!
		Me.Label16.Width = 1.166667!
		'
		'Label17
		'
		Me.Label17.Height = 0.2916667!
		Me.Label17.HyperLink = Nothing
		Me.Label17.Left = 4.208333!
		Me.Label17.Name = "Label17"
		Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
		Me.Label17.Tag = ""
		Me.Label17.Text = "Wednesday_In" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wednesday_Out"
		Me.Label17.Top = 1.416667!
		Me.Label17.Width = 1.25!
		'
		'Label18
		'
		Me.Label18.Height = 0.3020833!
		Me.Label18.HyperLink = Nothing
		Me.Label18.Left = 5.458333!
		Me.Label18.Name = "Label18"
		Me.Label18.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
		Me.Label18.Tag = ""
		Me.Label18.Text = "Thursday_In" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Thursday_Out"
		Me.Label18.Top = 1.40625!
		Me.Label18.Width = 1.25!
		'
		'Label19
		'
		Me.Label19.Height = 0.3020833!
		Me.Label19.HyperLink = Nothing
		Me.Label19.Left = 6.708333!
		Me.Label19.Name = "Label19"
		Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
		Me.Label19.Tag = ""
		Me.Label19.Text = "Friday_In" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Friday_Out"
		Me.Label19.Top = 1.416667!
		Me.Label19.Width = 1.25!
		'
		'txtStopDate
		'
		Me.txtStopDate.DataField = "StopDate"
		Me.txtStopDate.DistinctField = ""
		Me.txtStopDate.Height = 0.15625!
		Me.txtStopDate.Left = 4.687583!
		Me.txtStopDate.Name = "txtStopDate"
		Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
		Me.txtStopDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
		Me.txtStopDate.SummaryGroup = ""
		Me.txtStopDate.Tag = ""
		Me.txtStopDate.Text = "StopDate"
		Me.txtStopDate.Top = 0.812!
		Me.txtStopDate.Width = 0.8857501!
		'
		'Label39
		'
		Me.Label39.Height = 0.1979167!
		Me.Label39.HyperLink = Nothing
		Me.Label39.Left = 5.0!
		Me.Label39.Name = "Label39"
		Me.Label39.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
		Me.Label39.Tag = ""
		Me.Label39.Text = "Classroom:"
		Me.Label39.Top = 1.145833!
		Me.Label39.Width = 0.8125!
		'
		'Text40
		'
		Me.Text40.DataField = "ClassName"
		Me.Text40.Height = 0.2083333!
		Me.Text40.Left = 5.833333!
		Me.Text40.Name = "Text40"
		Me.Text40.Style = "background-color: White; color: Black; font-style: italic; font-weight: bold; te" &
    "xt-align: left"
		Me.Text40.Tag = ""
		Me.Text40.Text = "=[ClassName]"
		Me.Text40.Top = 1.145833!
		Me.Text40.Width = 2.083333!
		'
		'Text0
		'
		Me.Text0.DataField = "AgencyName"
		Me.Text0.Height = 0.25!
		Me.Text0.Left = 0!
		Me.Text0.Name = "Text0"
		Me.Text0.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
		Me.Text0.Tag = ""
		Me.Text0.Text = "=[AgencyName]"
		Me.Text0.Top = 0!
		Me.Text0.Width = 7.958333!
		'
		'Text2
		'
		Me.Text2.DataField = "AgencyAddress"
		Me.Text2.Height = 0.1666667!
		Me.Text2.Left = 0!
		Me.Text2.Name = "Text2"
		Me.Text2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
		Me.Text2.Tag = ""
		Me.Text2.Text = "AgencyAddress"
		Me.Text2.Top = 0.25!
		Me.Text2.Width = 7.958333!
		'
		'Text3
		'
		Me.Text3.DataField = "AgencyCityStateZip"
		Me.Text3.DistinctField = ""
		Me.Text3.Height = 0.1666667!
		Me.Text3.Left = 0!
		Me.Text3.Name = "Text3"
		Me.Text3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
		Me.Text3.SummaryGroup = ""
		Me.Text3.Tag = ""
		Me.Text3.Text = "=Fields!CityState.Value & FormatField(Fields!ZipCode.Value,""ZipCode"")"
		Me.Text3.Top = 0.4166667!
		Me.Text3.Width = 7.958333!
		'
		'Label4
		'
		Me.Label4.Height = 0.2083333!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 0!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label4.Tag = ""
		Me.Label4.Text = "Date Printed:"
		Me.Label4.Top = 0.5416667!
		Me.Label4.Width = 0.9166667!
		'
		'txtDate
		'
		Me.txtDate.DistinctField = ""
		Me.txtDate.Height = 0.2083333!
		Me.txtDate.Left = 0.90625!
		Me.txtDate.Name = "txtDate"
		Me.txtDate.OutputFormat = resources.GetString("txtDate.OutputFormat")
		Me.txtDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
		Me.txtDate.SummaryGroup = ""
		Me.txtDate.Tag = ""
		Me.txtDate.Text = "=[CurrentDate]"
		Me.txtDate.Top = 0.5416667!
		Me.txtDate.Width = 0.90575!
		'
		'GroupFooter3
		'
		Me.GroupFooter3.Height = 0!
		Me.GroupFooter3.Name = "GroupFooter3"
		Me.GroupFooter3.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
		'
		'StaffSignInSheetReport
		'
		Me.MasterReport = False
		ADODataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\reportuser\Desktop\CARE" &
    " Reports New 5.26.mdb"
		ADODataSource1.SQL = "Select * From [qrptSignInSheet]"
		Me.DataSource = ADODataSource1
		Me.PageSettings.Margins.Bottom = 0.25!
		Me.PageSettings.Margins.Left = 0.25!
		Me.PageSettings.Margins.Right = 0.25!
		Me.PageSettings.Margins.Top = 0.25!
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 7.958333!
		Me.Script = resources.GetString("$this.Script")
		Me.Sections.Add(Me.PageHeaderSection)
		Me.Sections.Add(Me.GroupHeader1)
		Me.Sections.Add(Me.GroupHeader2)
		Me.Sections.Add(Me.GroupHeader3)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.GroupFooter3)
		Me.Sections.Add(Me.GroupFooter2)
		Me.Sections.Add(Me.GroupFooter1)
		Me.Sections.Add(Me.PageFooterSection)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Norma" &
            "l"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Headin" &
            "g2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Norma" &
            "l"))
		CType(Me.Text29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text40, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Box20 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line34 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line36 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line37 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageHeaderSection As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooterSection As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box13 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text40 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
