' Prints a parent sign-in sheet from rows grouped through nested group sections, each of zero
' height except ScheduleIDHeader. Each schedule group prints its title and column headings. It
' then prints one fixed-height row per calendar date, a closing rule and an optional absence-type
' legend before the page break. Detail_Format shades each row from a hidden HasService field.
' ReportStart decides once whether the legend footer shows, and AbsenceTypeFooter_Format then
' fills the shared subreport from a stored procedure each time that footer prints. The default
' data source is an OLE DB query set during InitializeComponent.
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Data.SqlClient
Imports System.Drawing

''' <summary>
''' One page per child schedule: the ScheduleID footer forces a new page after each group. The
''' groups break in this order: Location, ClassName, SortBy, ChildID, ProviderID, ClassroomID,
''' YearPart, MonthPart, ScheduleID. Rows must arrive sorted the same way, or a group splits across
''' pages.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class SignInSheetReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Used only by AbsenceTypeFooter_Format to run the legend procedure.
    ''' </summary>
    Dim database As New CAREData.DatabaseUtilities
    ''' <summary>
    ''' One subreport instance is reused for every legend, and its data source is replaced each time
    ''' the footer formats.
    ''' </summary>
    Dim subrpt As New SignInSheetReport_AbsenceType

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' The page header has zero height, so titles and headings come from ScheduleIDHeader and
    ''' repeat per schedule, not per page.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader

    ''' <summary>
    ''' The detail row is fixed at 0.25 inch (CanGrow False), the same height as its border box and
    ''' divider lines, so the grid stays aligned whatever the text.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    ''' <summary>
    ''' Shows the run time on the left and "Page N of M" on the right.
    ''' </summary>
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SignInSheetReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box282 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line260 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line261 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line262 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line263 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line273 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtParentSignature = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTimeIn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtParentSignature2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTimeOut = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line285 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Line276 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.AbsenceTypeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.AbsenceTypeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SignInSheetReport_AbsenceType = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.LocationHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LocationFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.YearPartHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.YearPartFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.MonthPartHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.MonthPartFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.DetailFinishedHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.DetailFinishedFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentSignature, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentSignature2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDate, Me.Box282, Me.Line260, Me.Line261, Me.Line262, Me.Line263, Me.Line273, Me.txtParentSignature, Me.txtTimeIn, Me.txtParentSignature2, Me.txtTimeOut, Me.txtHasService, Me.Line285})
        Me.Detail.Height = 0.25!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtDate
        '
        Me.txtDate.DataField = "CalendarDate"
        Me.txtDate.Height = 0.1666667!
        Me.txtDate.Left = 0.0!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.OutputFormat = resources.GetString("txtDate.OutputFormat")
        Me.txtDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtDate.Tag = ""
        Me.txtDate.Text = "CalendarDate"
        Me.txtDate.Top = 0.04166667!
        Me.txtDate.Width = 0.698!
        '
        'Box282
        '
        Me.Box282.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box282.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box282.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box282.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box282.Height = 0.25!
        Me.Box282.Left = 0.0!
        Me.Box282.Name = "Box282"
        Me.Box282.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box282.Tag = ""
        Me.Box282.Top = 0.0!
        Me.Box282.Width = 7.75!
        '
        'Line260
        '
        Me.Line260.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line260.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line260.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line260.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line260.Height = 0.25!
        Me.Line260.Left = 0.7083333!
        Me.Line260.LineWeight = 0.0!
        Me.Line260.Name = "Line260"
        Me.Line260.Tag = ""
        Me.Line260.Top = 0.0!
        Me.Line260.Width = 0.0!
        Me.Line260.X1 = 0.7083333!
        Me.Line260.X2 = 0.7083333!
        Me.Line260.Y1 = 0.0!
        Me.Line260.Y2 = 0.25!
        '
        'Line261
        '
        Me.Line261.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line261.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line261.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line261.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line261.Height = 0.25!
        Me.Line261.Left = 3.291667!
        Me.Line261.LineWeight = 0.0!
        Me.Line261.Name = "Line261"
        Me.Line261.Tag = ""
        Me.Line261.Top = 0.0!
        Me.Line261.Width = 0.0!
        Me.Line261.X1 = 3.291667!
        Me.Line261.X2 = 3.291667!
        Me.Line261.Y1 = 0.0!
        Me.Line261.Y2 = 0.25!
        '
        'Line262
        '
        Me.Line262.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line262.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line262.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line262.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line262.Height = 0.25!
        Me.Line262.Left = 4.166667!
        Me.Line262.LineWeight = 0.0!
        Me.Line262.Name = "Line262"
        Me.Line262.Tag = ""
        Me.Line262.Top = 0.0!
        Me.Line262.Width = 0.0!
        Me.Line262.X1 = 4.166667!
        Me.Line262.X2 = 4.166667!
        Me.Line262.Y1 = 0.0!
        Me.Line262.Y2 = 0.25!
        '
        'Line263
        '
        Me.Line263.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line263.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line263.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line263.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line263.Height = 0.25!
        Me.Line263.Left = 6.75!
        Me.Line263.LineWeight = 0.0!
        Me.Line263.Name = "Line263"
        Me.Line263.Tag = ""
        Me.Line263.Top = 0.0!
        Me.Line263.Width = 0.0!
        Me.Line263.X1 = 6.75!
        Me.Line263.X2 = 6.75!
        Me.Line263.Y1 = 0.0!
        Me.Line263.Y2 = 0.25!
        '
        'Line273
        '
        Me.Line273.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Line273.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Line273.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Line273.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Line273.Height = 0.25!
        Me.Line273.Left = 0.0!
        Me.Line273.LineWeight = 2.0!
        Me.Line273.Name = "Line273"
        Me.Line273.Tag = ""
        Me.Line273.Top = 0.0!
        Me.Line273.Width = 0.0!
        Me.Line273.X1 = 0.0!
        Me.Line273.X2 = 0.0!
        Me.Line273.Y1 = 0.0!
        Me.Line273.Y2 = 0.25!
        '
        'txtParentSignature
        '
        Me.txtParentSignature.Height = 0.1666667!
        Me.txtParentSignature.Left = 0.7916667!
        Me.txtParentSignature.Name = "txtParentSignature"
        Me.txtParentSignature.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtParentSignature.Tag = ""
        Me.txtParentSignature.Text = Nothing
        Me.txtParentSignature.Top = 0.04166667!
        Me.txtParentSignature.Width = 2.416667!
        '
        'txtTimeIn
        '
        Me.txtTimeIn.Height = 0.1666667!
        Me.txtTimeIn.Left = 3.333333!
        Me.txtTimeIn.Name = "txtTimeIn"
        Me.txtTimeIn.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtTimeIn.Tag = ""
        Me.txtTimeIn.Text = Nothing
        Me.txtTimeIn.Top = 0.04166667!
        Me.txtTimeIn.Width = 0.75!
        '
        'txtParentSignature2
        '
        Me.txtParentSignature2.Height = 0.1666667!
        Me.txtParentSignature2.Left = 4.208333!
        Me.txtParentSignature2.Name = "txtParentSignature2"
        Me.txtParentSignature2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtParentSignature2.Tag = ""
        Me.txtParentSignature2.Text = Nothing
        Me.txtParentSignature2.Top = 0.04166667!
        Me.txtParentSignature2.Width = 2.458333!
        '
        'txtTimeOut
        '
        Me.txtTimeOut.Height = 0.1666667!
        Me.txtTimeOut.Left = 6.791667!
        Me.txtTimeOut.Name = "txtTimeOut"
        Me.txtTimeOut.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtTimeOut.Tag = ""
        Me.txtTimeOut.Text = Nothing
        Me.txtTimeOut.Top = 0.04166667!
        Me.txtTimeOut.Width = 0.8333333!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.2083333!
        Me.txtHasService.Left = 5.052083!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.02083333!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 0.7916667!
        '
        'Line285
        '
        Me.Line285.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Line285.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Line285.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Line285.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Line285.Height = 0.25!
        Me.Line285.Left = 7.739583!
        Me.Line285.LineWeight = 2.0!
        Me.Line285.Name = "Line285"
        Me.Line285.Tag = ""
        Me.Line285.Top = 0.0!
        Me.Line285.Width = 0.0!
        Me.Line285.X1 = 7.739583!
        Me.Line285.X2 = 7.739583!
        Me.Line285.Y1 = 0.0!
        Me.Line285.Y2 = 0.25!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2})
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.615!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 3.125!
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
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Line276
        '
        Me.Line276.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Line276.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Line276.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Line276.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Line276.Height = 0.0!
        Me.Line276.Left = 0.0!
        Me.Line276.LineWeight = 2.0!
        Me.Line276.Name = "Line276"
        Me.Line276.Tag = ""
        Me.Line276.Top = 0.0!
        Me.Line276.Width = 7.75!
        Me.Line276.X1 = 0.0!
        Me.Line276.X2 = 7.75!
        Me.Line276.Y1 = 0.0!
        Me.Line276.Y2 = 0.0!
        '
        'AbsenceTypeHeader
        '
        Me.AbsenceTypeHeader.Height = 0.0!
        Me.AbsenceTypeHeader.Name = "AbsenceTypeHeader"
        '
        'AbsenceTypeFooter
        '
        Me.AbsenceTypeFooter.CanShrink = True
        Me.AbsenceTypeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SignInSheetReport_AbsenceType})
        Me.AbsenceTypeFooter.Height = 0.708!
        Me.AbsenceTypeFooter.Name = "AbsenceTypeFooter"
        '
        'SignInSheetReport_AbsenceType
        '
        Me.SignInSheetReport_AbsenceType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SignInSheetReport_AbsenceType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SignInSheetReport_AbsenceType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SignInSheetReport_AbsenceType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.SignInSheetReport_AbsenceType.CloseBorder = False
        Me.SignInSheetReport_AbsenceType.Height = 0.6659721!
        Me.SignInSheetReport_AbsenceType.Left = 0.375!
        Me.SignInSheetReport_AbsenceType.Name = "SignInSheetReport_AbsenceType"
        Me.SignInSheetReport_AbsenceType.Report = Nothing
        Me.SignInSheetReport_AbsenceType.ReportName = "SignInSheetReport_AbsenceType"
        Me.SignInSheetReport_AbsenceType.Top = 0.04166668!
        Me.SignInSheetReport_AbsenceType.Width = 7.010417!
        '
        'LocationHeader
        '
        Me.LocationHeader.DataField = "Location"
        Me.LocationHeader.Height = 0.0!
        Me.LocationHeader.Name = "LocationHeader"
        '
        'LocationFooter
        '
        Me.LocationFooter.Height = 0.0!
        Me.LocationFooter.Name = "LocationFooter"
        '
        'ClassNameHeader
        '
        Me.ClassNameHeader.DataField = "ClassName"
        Me.ClassNameHeader.Height = 0.0!
        Me.ClassNameHeader.Name = "ClassNameHeader"
        '
        'ClassNameFooter
        '
        Me.ClassNameFooter.Height = 0.0!
        Me.ClassNameFooter.Name = "ClassNameFooter"
        '
        'SortByHeader
        '
        Me.SortByHeader.DataField = "SortBy"
        Me.SortByHeader.Height = 0.0!
        Me.SortByHeader.Name = "SortByHeader"
        '
        'SortByFooter
        '
        Me.SortByFooter.Height = 0.0!
        Me.SortByFooter.Name = "SortByFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.0!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0.0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 0.0!
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.Height = 0.0!
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        '
        'YearPartHeader
        '
        Me.YearPartHeader.DataField = "YearPart"
        Me.YearPartHeader.Height = 0.0!
        Me.YearPartHeader.Name = "YearPartHeader"
        '
        'YearPartFooter
        '
        Me.YearPartFooter.Height = 0.0!
        Me.YearPartFooter.Name = "YearPartFooter"
        '
        'MonthPartHeader
        '
        Me.MonthPartHeader.DataField = "MonthPart"
        Me.MonthPartHeader.Height = 0.0!
        Me.MonthPartHeader.Name = "MonthPartHeader"
        '
        'MonthPartFooter
        '
        Me.MonthPartFooter.Height = 0.0!
        Me.MonthPartFooter.Name = "MonthPartFooter"
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Line1, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Line2, Me.Line3, Me.Line4, Me.Shape1, Me.TextBox5, Me.Label10, Me.Label11, Me.TextBox8, Me.Label12, Me.TextBox9, Me.Label13, Me.TextBox1, Me.TextBox2, Me.TextBox4, Me.TextBox3, Me.TextBox6, Me.TextBox7})
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.9583334!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.04166668!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Location:"
        Me.Label1.Top = 0.25!
        Me.Label1.Width = 0.75!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.04166668!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Classroom:"
        Me.Label2.Top = 0.4166667!
        Me.Label2.Width = 0.75!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child Name:"
        Me.Label3.Top = 0.25!
        Me.Label3.Width = 0.75!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Parent Name:"
        Me.Label4.Top = 0.4166667!
        Me.Label4.Width = 0.75!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.07291666!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Date"
        Me.Label5.Top = 0.7083333!
        Me.Label5.Width = 0.5833333!
        '
        'Line1
        '
        Me.Line1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line1.Height = 0.2916666!
        Me.Line1.Left = 0.6979167!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.6666667!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 0.6979167!
        Me.Line1.X2 = 0.6979167!
        Me.Line1.Y1 = 0.6666667!
        Me.Line1.Y2 = 0.9583333!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.7395833!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Parent Signature"
        Me.Label6.Top = 0.7083333!
        Me.Label6.Width = 2.5!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.322917!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Time In"
        Me.Label7.Top = 0.7083333!
        Me.Label7.Width = 0.7916667!
        '
        'Label8
        '
        Me.Label8.Height = 0.2083333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.197917!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Parent Signature"
        Me.Label8.Top = 0.7083333!
        Me.Label8.Width = 2.5!
        '
        'Label9
        '
        Me.Label9.Height = 0.2083333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 6.78125!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Time Out"
        Me.Label9.Top = 0.7083333!
        Me.Label9.Width = 0.875!
        '
        'Line2
        '
        Me.Line2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line2.Height = 0.2916666!
        Me.Line2.Left = 3.28125!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.6666667!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 3.28125!
        Me.Line2.X2 = 3.28125!
        Me.Line2.Y1 = 0.6666667!
        Me.Line2.Y2 = 0.9583333!
        '
        'Line3
        '
        Me.Line3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line3.Height = 0.2916666!
        Me.Line3.Left = 4.15625!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.6666667!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 4.15625!
        Me.Line3.X2 = 4.15625!
        Me.Line3.Y1 = 0.6666667!
        Me.Line3.Y2 = 0.9583333!
        '
        'Line4
        '
        Me.Line4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line4.Height = 0.2916666!
        Me.Line4.Left = 6.739583!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.6666667!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 6.739583!
        Me.Line4.X2 = 6.739583!
        Me.Line4.Y1 = 0.6666667!
        Me.Line4.Y2 = 0.9583333!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Groove
        Me.Shape1.Height = 0.2916667!
        Me.Shape1.Left = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.6666667!
        Me.Shape1.Width = 7.75!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "=""PARENT SIGN IN SHEET - "" + [MonthName]"
        Me.TextBox5.Height = 0.2083333!
        Me.TextBox5.Left = 0.0!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "=""PARENT SIGN IN SHEET - "" & [MonthName]"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 7.75!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "ID:"
        Me.Label10.Top = 0.25!
        Me.Label10.Width = 0.2083333!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 7.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "ID:"
        Me.Label11.Top = 0.4166667!
        Me.Label11.Width = 0.2083333!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "Private"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 7.375!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Private"
        Me.TextBox8.Top = 0.04166668!
        Me.TextBox8.Width = 0.2916667!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 7.166667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "PP:"
        Me.Label12.Top = 0.04166668!
        Me.Label12.Width = 0.2083333!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "FamilyFee"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 6.833333!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "FamilyFee"
        Me.TextBox9.Top = 0.04166668!
        Me.TextBox9.Width = 0.2916667!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 6.625!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = "FF:"
        Me.Label13.Top = 0.04166668!
        Me.Label13.Width = 0.2083333!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "Location"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.7916667!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Location"
        Me.TextBox1.Top = 0.25!
        Me.TextBox1.Width = 2.25!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "ClassName"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 0.7916667!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ClassName"
        Me.TextBox2.Top = 0.4166667!
        Me.TextBox2.Width = 2.25!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "ParentName"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 4.75!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "ParentName"
        Me.TextBox4.Top = 0.4166667!
        Me.TextBox4.Width = 2.25!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "SortBy"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 4.75!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "SortBy"
        Me.TextBox3.Top = 0.25!
        Me.TextBox3.Width = 2.25!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.DataField = "ChildID"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 7.208333!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "ChildID"
        Me.TextBox6.Top = 0.25!
        Me.TextBox6.Width = 0.4583333!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.DataField = "FamilyID"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 7.208333!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "FamilyID"
        Me.TextBox7.Top = 0.4166667!
        Me.TextBox7.Width = 0.4583333!
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Height = 0.0!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        Me.ScheduleIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'DetailFinishedHeader
        '
        Me.DetailFinishedHeader.Height = 0.0!
        Me.DetailFinishedHeader.Name = "DetailFinishedHeader"
        '
        'DetailFinishedFooter
        '
        Me.DetailFinishedFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line276})
        Me.DetailFinishedFooter.Height = 0.0833!
        Me.DetailFinishedFooter.Name = "DetailFinishedFooter"
        '
        'SignInSheetReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\MGarvedex\Documents\CAREReps" &
    "orts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptSignInSheet]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.75!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.LocationHeader)
        Me.Sections.Add(Me.ClassNameHeader)
        Me.Sections.Add(Me.SortByHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.YearPartHeader)
        Me.Sections.Add(Me.MonthPartHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.AbsenceTypeHeader)
        Me.Sections.Add(Me.DetailFinishedHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.DetailFinishedFooter)
        Me.Sections.Add(Me.AbsenceTypeFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.MonthPartFooter)
        Me.Sections.Add(Me.YearPartFooter)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.SortByFooter)
        Me.Sections.Add(Me.ClassNameFooter)
        Me.Sections.Add(Me.LocationFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentSignature, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentSignature2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The outer border of each date row, 7.75 inches wide to match PrintWidth.
    ''' </summary>
    Friend WithEvents Box282 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Line260 through Line263 sit at 0.708, 3.29, 4.17 and 6.75 inches, under the heading dividers
    ''' Line1 through Line4 at 0.698, 3.28, 4.16 and 6.74.
    ''' </summary>
    Friend WithEvents Line260 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line261 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line262 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line263 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Line273 and Line285 are 2-point groove edges at the far left and right, matching the groove
    ''' border of Shape1 in the heading.
    ''' </summary>
    Friend WithEvents Line273 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Bound to CalendarDate; the display format is read from the report resources.
    ''' </summary>
    Friend WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' These four boxes have no DataField and empty text, so they print blank cells for
    ''' handwriting.
    ''' </summary>
    Friend WithEvents txtParentSignature As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents txtTimeIn As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents txtParentSignature2 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents txtTimeOut As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' This field is hidden and is only read in Detail_Format to pick the row color. Removing it,
    ''' or its HasService binding, breaks the shading.
    ''' </summary>
    Friend WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Line285 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader

    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter

    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    ''' <summary>
    ''' This 2-point rule spans the full width in DetailFinishedFooter and closes the grid under the
    ''' last date row of a group.
    ''' </summary>
    Private WithEvents Line276 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' This group has no DataField and zero height; its footer holds the legend subreport and sits
    ''' inside the ScheduleID group, so the legend prints before that group's page break.
    ''' </summary>
    Private WithEvents AbsenceTypeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents AbsenceTypeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' Each of these group headers has zero height and prints nothing; it only defines a break on
    ''' its DataField.
    ''' </summary>
    Private WithEvents LocationHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents LocationFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents SortByHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents SortByFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents YearPartHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents YearPartFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents MonthPartHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents MonthPartFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' Holds the 0.958-inch block of title, detail fields and column headings printed at the start
    ''' of each schedule.
    ''' </summary>
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Bound to SortBy but placed beside the "Child Name:" label, so the SortBy value prints as the
    ''' child's name.
    ''' </summary>
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' The title joins the literal text with the MonthName field of the current row.
    ''' </summary>
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' ChildID prints on the child line and FamilyID on the parent line, each beside its own "ID:"
    ''' label.
    ''' </summary>
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Private and FamilyFee print at the top right beside the "PP:" and "FF:" labels.
    ''' </summary>
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' Its Report starts as Nothing and is assigned only in AbsenceTypeFooter_Format, so the legend
    ''' stays empty until that runs.
    ''' </summary>
    Private WithEvents SignInSheetReport_AbsenceType As GrapeCity.ActiveReports.SectionReportModel.SubReport

    ''' <summary>
    ''' The DetailFinished group has no DataField; its footer exists to draw Line276 after the
    ''' detail rows.
    ''' </summary>
    Private WithEvents DetailFinishedHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents DetailFinishedFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    '20170321 Added shading for absences?
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' A null or empty HasService counts as 0, so the row is shaded as a day without service.
        ' Convert.ToByte throws on a value above 255 or on text that is not a number.
        If Convert.ToByte(Utilities.DefaultIfEmpty(txtHasService.Value, 0)) = 0 Then
            Detail.BackColor = Color.LightGray
        Else
            ' The same Detail section is formatted for every row, so white must be set back here.
            ' Without it, one shaded day would stay gray for the rows after it.
            Detail.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' For example, with the parameter false, ReportStart has already hidden this footer, and the
    ''' check here also skips the procedure call.
    ''' </summary>
    Private Sub AbsenceTypeFooter_Format(sender As Object, e As EventArgs) Handles AbsenceTypeFooter.Format
        ' ReportStart already hides this footer when the legend is off. This check also keeps the
        ' procedure from running in that case, and the subreport stays empty.
        If Parameters("_ShowAbsenceTypeLegend").Value Then
            'show sub report
            Dim params As New List(Of SqlParameter)

            ' The procedure runs again each time the footer formats, with no parameters, so every
            ' legend lists the same rows.
            Dim subrptData = database.ExecuteProcedureReturnDataSet("srptSignInSheet_subAbsenceType", params.ToArray)
            ' Each run replaces the DataSource of the shared subrpt instance, and the earlier
            ' DataSet is no longer referenced by it.
            subrpt.DataSource = subrptData
            ' This must match the table name in the returned DataSet, or the legend prints with no
            ' rows.
            subrpt.DataMember = "TableName"
            ' The same subrpt object is assigned on every pass, so the legend always reflects the
            ' data set just before.
            SignInSheetReport_AbsenceType.Report = subrpt
        End If
    End Sub

    ''' <summary>
    ''' The footer's visibility is fixed once for the whole run. Changing the parameter after the
    ''' report starts has no effect.
    ''' </summary>
    Private Sub SignInSheetReport_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' ReportStart fires before any section formats, so this setting applies from the first
        ' schedule onward; the parameter value must convert to Boolean.
        AbsenceTypeFooter.Visible = Parameters("_ShowAbsenceTypeLegend").Value
    End Sub
End Class
