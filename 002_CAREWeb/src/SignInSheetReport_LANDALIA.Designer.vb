<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class SignInSheetReport_LANDALIA
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SignInSheetReport_LANDALIA))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtParentsFullSignature2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtActualPickUpTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExpectedPickUpTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtParentsFullSignature1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTimeIn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPhoneContact = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRecordNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line260 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line261 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line262 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line263 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line310 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line314 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line315 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box282 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.CalendarDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label303 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label250 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label302 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label301 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label249 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label248 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label245 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label243 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label307 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box272 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtClassroom = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line244 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line251 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line252 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line253 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label299 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line300 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line304 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line305 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line306 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line308 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CalendarDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtParentsFullSignature2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtActualPickUpTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpectedPickUpTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentsFullSignature1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRecordNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtParentsFullSignature2, Me.txtActualPickUpTime, Me.txtExpectedPickUpTime, Me.txtParentsFullSignature1, Me.txtTimeIn, Me.txtPhoneContact, Me.txtChildName, Me.txtRecordNumber, Me.Line260, Me.Line261, Me.Line262, Me.Line263, Me.Line310, Me.Line314, Me.Line315, Me.Box282})
        Me.Detail.Height = 0.25!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtParentsFullSignature2
        '
        Me.txtParentsFullSignature2.Height = 0.1666667!
        Me.txtParentsFullSignature2.Left = 7.822917!
        Me.txtParentsFullSignature2.Name = "txtParentsFullSignature2"
        Me.txtParentsFullSignature2.Style = "color: Black; font-weight: bold; text-align: left"
        Me.txtParentsFullSignature2.Tag = ""
        Me.txtParentsFullSignature2.Text = Nothing
        Me.txtParentsFullSignature2.Top = 0.04166667!
        Me.txtParentsFullSignature2.Width = 2.09375!
        '
        'txtActualPickUpTime
        '
        Me.txtActualPickUpTime.Height = 0.1666667!
        Me.txtActualPickUpTime.Left = 6.989583!
        Me.txtActualPickUpTime.Name = "txtActualPickUpTime"
        Me.txtActualPickUpTime.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtActualPickUpTime.Tag = ""
        Me.txtActualPickUpTime.Text = Nothing
        Me.txtActualPickUpTime.Top = 0.04166667!
        Me.txtActualPickUpTime.Width = 0.8333333!
        '
        'txtExpectedPickUpTime
        '
        Me.txtExpectedPickUpTime.Height = 0.1666667!
        Me.txtExpectedPickUpTime.Left = 6.15625!
        Me.txtExpectedPickUpTime.Name = "txtExpectedPickUpTime"
        Me.txtExpectedPickUpTime.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtExpectedPickUpTime.Tag = ""
        Me.txtExpectedPickUpTime.Text = Nothing
        Me.txtExpectedPickUpTime.Top = 0.04166667!
        Me.txtExpectedPickUpTime.Width = 0.8333333!
        '
        'txtParentsFullSignature1
        '
        Me.txtParentsFullSignature1.Height = 0.1666667!
        Me.txtParentsFullSignature1.Left = 3.729167!
        Me.txtParentsFullSignature1.Name = "txtParentsFullSignature1"
        Me.txtParentsFullSignature1.Style = "color: Black; font-weight: bold; text-align: left"
        Me.txtParentsFullSignature1.Tag = ""
        Me.txtParentsFullSignature1.Text = Nothing
        Me.txtParentsFullSignature1.Top = 0.04166667!
        Me.txtParentsFullSignature1.Width = 2.177083!
        '
        'txtTimeIn
        '
        Me.txtTimeIn.Height = 0.1666667!
        Me.txtTimeIn.Left = 3.104167!
        Me.txtTimeIn.Name = "txtTimeIn"
        Me.txtTimeIn.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtTimeIn.Tag = ""
        Me.txtTimeIn.Text = Nothing
        Me.txtTimeIn.Top = 0.04166667!
        Me.txtTimeIn.Width = 0.625!
        '
        'txtPhoneContact
        '
        Me.txtPhoneContact.Height = 0.1666667!
        Me.txtPhoneContact.Left = 2.125!
        Me.txtPhoneContact.Name = "txtPhoneContact"
        Me.txtPhoneContact.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtPhoneContact.Tag = ""
        Me.txtPhoneContact.Text = Nothing
        Me.txtPhoneContact.Top = 0.04166667!
        Me.txtPhoneContact.Width = 0.9791667!
        '
        'txtChildName
        '
        Me.txtChildName.CanGrow = False
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.2083333!
        Me.txtChildName.Left = 0.22!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.91!
        '
        'txtRecordNumber
        '
        Me.txtRecordNumber.DataField = "ChildName"
        Me.txtRecordNumber.Height = 0.2083333!
        Me.txtRecordNumber.Left = 0.0!
        Me.txtRecordNumber.Name = "txtRecordNumber"
        Me.txtRecordNumber.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtRecordNumber.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtRecordNumber.SummaryGroup = "CalendarDateHeader"
        Me.txtRecordNumber.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtRecordNumber.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtRecordNumber.Tag = ""
        Me.txtRecordNumber.Text = "=1"
        Me.txtRecordNumber.Top = 0.0!
        Me.txtRecordNumber.Width = 0.19!
        '
        'Line260
        '
        Me.Line260.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line260.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line260.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line260.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line260.Height = 0.25!
        Me.Line260.Left = 0.19!
        Me.Line260.LineWeight = 1.0!
        Me.Line260.Name = "Line260"
        Me.Line260.Tag = ""
        Me.Line260.Top = 0.0!
        Me.Line260.Width = 0.0!
        Me.Line260.X1 = 0.19!
        Me.Line260.X2 = 0.19!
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
        Me.Line261.Left = 3.104167!
        Me.Line261.LineWeight = 1.0!
        Me.Line261.Name = "Line261"
        Me.Line261.Tag = ""
        Me.Line261.Top = 0.0!
        Me.Line261.Width = 0.0!
        Me.Line261.X1 = 3.104167!
        Me.Line261.X2 = 3.104167!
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
        Me.Line262.Left = 3.729167!
        Me.Line262.LineWeight = 1.0!
        Me.Line262.Name = "Line262"
        Me.Line262.Tag = ""
        Me.Line262.Top = 0.0!
        Me.Line262.Width = 0.0!
        Me.Line262.X1 = 3.729167!
        Me.Line262.X2 = 3.729167!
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
        Me.Line263.Left = 6.155556!
        Me.Line263.LineWeight = 1.0!
        Me.Line263.Name = "Line263"
        Me.Line263.Tag = ""
        Me.Line263.Top = 0.0!
        Me.Line263.Width = 0.0!
        Me.Line263.X1 = 6.155556!
        Me.Line263.X2 = 6.155556!
        Me.Line263.Y1 = 0.0!
        Me.Line263.Y2 = 0.25!
        '
        'Line310
        '
        Me.Line310.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line310.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line310.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line310.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line310.Height = 0.25!
        Me.Line310.Left = 2.125!
        Me.Line310.LineWeight = 1.0!
        Me.Line310.Name = "Line310"
        Me.Line310.Tag = ""
        Me.Line310.Top = 0.0!
        Me.Line310.Width = 0.0!
        Me.Line310.X1 = 2.125!
        Me.Line310.X2 = 2.125!
        Me.Line310.Y1 = 0.0!
        Me.Line310.Y2 = 0.25!
        '
        'Line314
        '
        Me.Line314.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line314.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line314.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line314.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line314.Height = 0.25!
        Me.Line314.Left = 6.989583!
        Me.Line314.LineWeight = 1.0!
        Me.Line314.Name = "Line314"
        Me.Line314.Tag = ""
        Me.Line314.Top = 0.0!
        Me.Line314.Width = 0.0!
        Me.Line314.X1 = 6.989583!
        Me.Line314.X2 = 6.989583!
        Me.Line314.Y1 = 0.0!
        Me.Line314.Y2 = 0.25!
        '
        'Line315
        '
        Me.Line315.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line315.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line315.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line315.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line315.Height = 0.25!
        Me.Line315.Left = 7.823611!
        Me.Line315.LineWeight = 1.0!
        Me.Line315.Name = "Line315"
        Me.Line315.Tag = ""
        Me.Line315.Top = 0.0!
        Me.Line315.Width = 0.0!
        Me.Line315.X1 = 7.823611!
        Me.Line315.X2 = 7.823611!
        Me.Line315.Y1 = 0.0!
        Me.Line315.Y2 = 0.25!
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
        Me.Box282.Width = 9.916667!
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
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
        'CalendarDateHeader
        '
        Me.CalendarDateHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label303, Me.Label250, Me.Label302, Me.Label301, Me.Label249, Me.Label248, Me.Label245, Me.Label243, Me.Label307, Me.Box272, Me.txtProviderName, Me.txtClassroom, Me.Line244, Me.Line251, Me.Line252, Me.Line253, Me.txtDate, Me.Label299, Me.Line300, Me.Line304, Me.Line305, Me.Line306, Me.Line308})
        Me.CalendarDateHeader.DataField = "CalendarDate"
        Me.CalendarDateHeader.Height = 1.020833!
        Me.CalendarDateHeader.Name = "CalendarDateHeader"
        '
        'Label303
        '
        Me.Label303.Height = 0.2083333!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 7.823611!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label303.Tag = ""
        Me.Label303.Text = "Parent's Full Signature"
        Me.Label303.Top = 0.7083333!
        Me.Label303.Width = 2.09375!
        '
        'Label250
        '
        Me.Label250.Height = 0.15625!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 6.15625!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label250.Tag = ""
        Me.Label250.Text = "Pickup Time"
        Me.Label250.Top = 0.6666667!
        Me.Label250.Width = 1.666667!
        '
        'Label302
        '
        Me.Label302.Height = 0.15625!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 6.990278!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label302.Tag = ""
        Me.Label302.Text = "Actual"
        Me.Label302.Top = 0.84375!
        Me.Label302.Width = 0.8326389!
        '
        'Label301
        '
        Me.Label301.Height = 0.15625!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 6.15625!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label301.Tag = ""
        Me.Label301.Text = "Expected"
        Me.Label301.Top = 0.84375!
        Me.Label301.Width = 0.8326389!
        '
        'Label249
        '
        Me.Label249.Height = 0.2083333!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 3.729167!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label249.Tag = ""
        Me.Label249.Text = "Parent's Full Signature"
        Me.Label249.Top = 0.7083333!
        Me.Label249.Width = 2.177083!
        '
        'Label248
        '
        Me.Label248.Height = 0.2083333!
        Me.Label248.HyperLink = Nothing
        Me.Label248.Left = 3.104167!
        Me.Label248.Name = "Label248"
        Me.Label248.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label248.Tag = ""
        Me.Label248.Text = "Time In"
        Me.Label248.Top = 0.7083333!
        Me.Label248.Width = 0.625!
        '
        'Label245
        '
        Me.Label245.Height = 0.2083333!
        Me.Label245.HyperLink = Nothing
        Me.Label245.Left = 2.125!
        Me.Label245.Name = "Label245"
        Me.Label245.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label245.Tag = ""
        Me.Label245.Text = "Phone Contact"
        Me.Label245.Top = 0.7083333!
        Me.Label245.Width = 0.9791667!
        '
        'Label243
        '
        Me.Label243.Height = 0.2083333!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 0.19!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label243.Tag = ""
        Me.Label243.Text = "Child's Name"
        Me.Label243.Top = 0.6979167!
        Me.Label243.Width = 1.94!
        '
        'Label307
        '
        Me.Label307.Height = 0.2076389!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.0!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label307.Tag = ""
        Me.Label307.Text = "#"
        Me.Label307.Top = 0.6979167!
        Me.Label307.Width = 0.1666667!
        '
        'Box272
        '
        Me.Box272.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box272.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box272.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box272.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box272.Height = 0.3541667!
        Me.Box272.Left = 0.0!
        Me.Box272.Name = "Box272"
        Me.Box272.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box272.Tag = ""
        Me.Box272.Top = 0.6666667!
        Me.Box272.Width = 9.916667!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 0.0!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.125!
        Me.txtProviderName.Width = 9.916667!
        '
        'txtClassroom
        '
        Me.txtClassroom.DataField = "ClassName"
        Me.txtClassroom.Height = 0.25!
        Me.txtClassroom.Left = 0.0!
        Me.txtClassroom.Name = "txtClassroom"
        Me.txtClassroom.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.txtClassroom.Tag = ""
        Me.txtClassroom.Text = "ClassName"
        Me.txtClassroom.Top = 0.3333333!
        Me.txtClassroom.Width = 9.916667!
        '
        'Line244
        '
        Me.Line244.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line244.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line244.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line244.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line244.Height = 0.3437503!
        Me.Line244.Left = 2.125!
        Me.Line244.LineWeight = 1.0!
        Me.Line244.Name = "Line244"
        Me.Line244.Tag = ""
        Me.Line244.Top = 0.6666667!
        Me.Line244.Width = 0.0!
        Me.Line244.X1 = 2.125!
        Me.Line244.X2 = 2.125!
        Me.Line244.Y1 = 0.6666667!
        Me.Line244.Y2 = 1.010417!
        '
        'Line251
        '
        Me.Line251.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line251.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line251.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line251.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line251.Height = 0.3437503!
        Me.Line251.Left = 3.104167!
        Me.Line251.LineWeight = 1.0!
        Me.Line251.Name = "Line251"
        Me.Line251.Tag = ""
        Me.Line251.Top = 0.6666667!
        Me.Line251.Width = 0.0!
        Me.Line251.X1 = 3.104167!
        Me.Line251.X2 = 3.104167!
        Me.Line251.Y1 = 0.6666667!
        Me.Line251.Y2 = 1.010417!
        '
        'Line252
        '
        Me.Line252.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line252.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line252.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line252.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line252.Height = 0.3437503!
        Me.Line252.Left = 3.729167!
        Me.Line252.LineWeight = 1.0!
        Me.Line252.Name = "Line252"
        Me.Line252.Tag = ""
        Me.Line252.Top = 0.6666667!
        Me.Line252.Width = 0.0!
        Me.Line252.X1 = 3.729167!
        Me.Line252.X2 = 3.729167!
        Me.Line252.Y1 = 0.6666667!
        Me.Line252.Y2 = 1.010417!
        '
        'Line253
        '
        Me.Line253.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line253.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line253.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line253.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line253.Height = 0.3437503!
        Me.Line253.Left = 6.15625!
        Me.Line253.LineWeight = 1.0!
        Me.Line253.Name = "Line253"
        Me.Line253.Tag = ""
        Me.Line253.Top = 0.6666667!
        Me.Line253.Width = 0.0!
        Me.Line253.X1 = 6.15625!
        Me.Line253.X2 = 6.15625!
        Me.Line253.Y1 = 0.6666667!
        Me.Line253.Y2 = 1.010417!
        '
        'txtDate
        '
        Me.txtDate.DataField = "CalendarDate"
        Me.txtDate.Height = 0.1875!
        Me.txtDate.Left = 0.4583333!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.OutputFormat = resources.GetString("txtDate.OutputFormat")
        Me.txtDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtDate.Tag = ""
        Me.txtDate.Text = "CalendarDate"
        Me.txtDate.Top = 0.0!
        Me.txtDate.Width = 1.083333!
        '
        'Label299
        '
        Me.Label299.Height = 0.1875!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 0.0!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label299.Tag = ""
        Me.Label299.Text = "Date:"
        Me.Label299.Top = 0.0!
        Me.Label299.Width = 0.46875!
        '
        'Line300
        '
        Me.Line300.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line300.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line300.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line300.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line300.Height = 0.0!
        Me.Line300.Left = 0.4583333!
        Me.Line300.LineWeight = 2.0!
        Me.Line300.Name = "Line300"
        Me.Line300.Tag = ""
        Me.Line300.Top = 0.1666667!
        Me.Line300.Width = 1.083334!
        Me.Line300.X1 = 0.4583333!
        Me.Line300.X2 = 1.541667!
        Me.Line300.Y1 = 0.1666667!
        Me.Line300.Y2 = 0.1666667!
        '
        'Line304
        '
        Me.Line304.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line304.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line304.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line304.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line304.Height = 0.0!
        Me.Line304.Left = 6.166667!
        Me.Line304.LineWeight = 1.0!
        Me.Line304.Name = "Line304"
        Me.Line304.Tag = ""
        Me.Line304.Top = 0.8229167!
        Me.Line304.Width = 1.655555!
        Me.Line304.X1 = 6.166667!
        Me.Line304.X2 = 7.822222!
        Me.Line304.Y1 = 0.8229167!
        Me.Line304.Y2 = 0.8229167!
        '
        'Line305
        '
        Me.Line305.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line305.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line305.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line305.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line305.Height = 0.165972!
        Me.Line305.Left = 6.989583!
        Me.Line305.LineWeight = 1.0!
        Me.Line305.Name = "Line305"
        Me.Line305.Tag = ""
        Me.Line305.Top = 0.84375!
        Me.Line305.Width = 0.0!
        Me.Line305.X1 = 6.989583!
        Me.Line305.X2 = 6.989583!
        Me.Line305.Y1 = 0.84375!
        Me.Line305.Y2 = 1.009722!
        '
        'Line306
        '
        Me.Line306.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line306.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line306.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line306.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line306.Height = 0.3333337!
        Me.Line306.Left = 7.822917!
        Me.Line306.LineWeight = 1.0!
        Me.Line306.Name = "Line306"
        Me.Line306.Tag = ""
        Me.Line306.Top = 0.6770833!
        Me.Line306.Width = 0.0!
        Me.Line306.X1 = 7.822917!
        Me.Line306.X2 = 7.822917!
        Me.Line306.Y1 = 0.6770833!
        Me.Line306.Y2 = 1.010417!
        '
        'Line308
        '
        Me.Line308.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line308.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line308.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line308.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line308.Height = 0.3430553!
        Me.Line308.Left = 0.19!
        Me.Line308.LineWeight = 1.0!
        Me.Line308.Name = "Line308"
        Me.Line308.Tag = ""
        Me.Line308.Top = 0.6666667!
        Me.Line308.Width = 0.0!
        Me.Line308.X1 = 0.19!
        Me.Line308.X2 = 0.19!
        Me.Line308.Y1 = 0.6666667!
        Me.Line308.Y2 = 1.009722!
        '
        'CalendarDateFooter
        '
        Me.CalendarDateFooter.Height = 0.0!
        Me.CalendarDateFooter.Name = "CalendarDateFooter"
        Me.CalendarDateFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'SignInSheetReport_LANDALIA
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptSignInSheet_LANDALIA]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.75!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 9.9174!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ClassNameHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.CalendarDateHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.CalendarDateFooter)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ClassNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 1" &
            "0pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtParentsFullSignature2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtActualPickUpTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExpectedPickUpTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentsFullSignature1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRecordNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassroom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Box282 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Line260 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line261 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line262 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line263 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtRecordNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPhoneContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTimeIn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtParentsFullSignature2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line310 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtParentsFullSignature1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtExpectedPickUpTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line314 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line315 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtActualPickUpTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CalendarDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CalendarDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label250 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label302 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label249 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label248 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label245 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label243 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label307 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box272 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtClassroom As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line244 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line251 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line252 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line253 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label299 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line300 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line304 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line305 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line306 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line308 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
