<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PersonalRightsReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PersonalRightsReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label263 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label267 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label270 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label278 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label275 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label243 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label244 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label245 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label246 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label247 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label248 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label249 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label250 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label251 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label252 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label253 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label254 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label255 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label256 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label257 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label258 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label259 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label260 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line261 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line262 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line266 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line269 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line273 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line274 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line276 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line280 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label281 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label282 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label283 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line284 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line285 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label286 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label287 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label289 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line293 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label294 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label296 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line298 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line299 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line302 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label303 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line305 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label306 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label307 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line308 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label275, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label286, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.Label6})
        Me.PageHeader.Height = 0.2916667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label5
        '
        Me.Label5.Height = 0.1458333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "STATE OF CALIFORNIA - HEALTH AND HUMAN SERVICES AGENCY"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 3.166667!
        '
        'Label6
        '
        Me.Label6.Height = 0.1458333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.416667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: right"
        Me.Label6.Tag = ""
        Me.Label6.Text = "CALIFORNIA DEPARTMENT OF SOCIAL SERVICES"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 2.072917!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label263, Me.Label267, Me.Label270, Me.Label278, Me.Label275, Me.Label0, Me.Label1, Me.Line2, Me.Line3, Me.Label243, Me.Label244, Me.Label245, Me.Label246, Me.Label247, Me.Label248, Me.Label249, Me.Label250, Me.Label251, Me.Label252, Me.Label253, Me.Label254, Me.Label255, Me.Label256, Me.Label257, Me.Label258, Me.Label259, Me.Label260, Me.Line261, Me.Line29, Me.Line30, Me.Line262, Me.txtAgencyName, Me.Line266, Me.txtAgencyAddress, Me.Line269, Me.txtAgencyCity, Me.Line273, Me.Line274, Me.Line276, Me.txtAgencyZipCode, Me.txtAgencyPhoneNumber, Me.Line280, Me.Label281, Me.Label282, Me.Label283, Me.Line284, Me.Line285, Me.Label286, Me.Label287, Me.Label288, Me.Label289, Me.Line293, Me.Label294, Me.txtProviderName, Me.Label296, Me.txtProviderAddress, Me.Line298, Me.Line299, Me.Label300, Me.txtChildName, Me.Line302, Me.Label303, Me.Line305, Me.Label306, Me.Label307, Me.Line308})
        Me.Detail1.Height = 8.875!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label263
        '
        Me.Label263.Height = 0.15625!
        Me.Label263.HyperLink = Nothing
        Me.Label263.Left = 0.08333334!
        Me.Label263.Name = "Label263"
        Me.Label263.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label263.Tag = ""
        Me.Label263.Text = "NAME"
        Me.Label263.Top = 4.583333!
        Me.Label263.Width = 0.375!
        '
        'Label267
        '
        Me.Label267.Height = 0.15625!
        Me.Label267.HyperLink = Nothing
        Me.Label267.Left = 0.08333334!
        Me.Label267.Name = "Label267"
        Me.Label267.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label267.Tag = ""
        Me.Label267.Text = "ADDRESS"
        Me.Label267.Top = 5.0!
        Me.Label267.Width = 0.6666667!
        '
        'Label270
        '
        Me.Label270.Height = 0.15625!
        Me.Label270.HyperLink = Nothing
        Me.Label270.Left = 0.08333334!
        Me.Label270.Name = "Label270"
        Me.Label270.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label270.Tag = ""
        Me.Label270.Text = "CITY"
        Me.Label270.Top = 5.416667!
        Me.Label270.Width = 0.4166667!
        '
        'Label278
        '
        Me.Label278.Height = 0.15625!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 5.375!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label278.Tag = ""
        Me.Label278.Text = "AREA CODE/TELEPHONE NUMBER"
        Me.Label278.Top = 5.416667!
        Me.Label278.Width = 1.9375!
        '
        'Label275
        '
        Me.Label275.Height = 0.15625!
        Me.Label275.HyperLink = Nothing
        Me.Label275.Left = 4.208333!
        Me.Label275.Name = "Label275"
        Me.Label275.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label275.Tag = ""
        Me.Label275.Text = "ZIP CODE"
        Me.Label275.Top = 5.416667!
        Me.Label275.Width = 0.5833333!
        '
        'Label0
        '
        Me.Label0.Height = 0.2291667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.08333334!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "PERSONAL RIGHTS"
        Me.Label0.Top = 0.08333334!
        Me.Label0.Width = 1.65625!
        '
        'Label1
        '
        Me.Label1.Height = 0.2291667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.08333334!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Child Care Centers"
        Me.Label1.Top = 0.3125!
        Me.Label1.Width = 3.854167!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.08333334!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.5833333!
        Me.Line2.Width = 7.3125!
        Me.Line2.X1 = 0.08333334!
        Me.Line2.X2 = 7.395833!
        Me.Line2.Y1 = 0.5833333!
        Me.Line2.Y2 = 0.5833333!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.08333334!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.6041667!
        Me.Line3.Width = 7.3125!
        Me.Line3.X1 = 0.08333334!
        Me.Line3.X2 = 7.395833!
        Me.Line3.Y1 = 0.6041667!
        Me.Line3.Y2 = 0.6041667!
        '
        'Label243
        '
        Me.Label243.Height = 0.15625!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 0.5833333!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label243.Tag = ""
        Me.Label243.Text = "Personal Rights, See Section 101223 for waiver conditions applicable to Child Care" &
    " Centers."
        Me.Label243.Top = 0.7083333!
        Me.Label243.Width = 4.645833!
        '
        'Label244
        '
        Me.Label244.Height = 0.15625!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 0.5833333!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label244.Tag = ""
        Me.Label244.Text = "(a)"
        Me.Label244.Top = 0.8645833!
        Me.Label244.Width = 0.1875!
        '
        'Label245
        '
        Me.Label245.Height = 0.3020833!
        Me.Label245.HyperLink = Nothing
        Me.Label245.Left = 0.9895833!
        Me.Label245.Name = "Label245"
        Me.Label245.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label245.Tag = ""
        Me.Label245.Text = "Child Care Centers.  Each child receiving services from a Child Care Center shall " &
    "have rights which include, but are not limited to, the following:"
        Me.Label245.Top = 0.8645833!
        Me.Label245.Width = 5.833333!
        '
        'Label246
        '
        Me.Label246.Height = 0.15625!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 0.9895833!
        Me.Label246.Name = "Label246"
        Me.Label246.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label246.Tag = ""
        Me.Label246.Text = "(1)"
        Me.Label246.Top = 1.166667!
        Me.Label246.Width = 0.1875!
        '
        'Label247
        '
        Me.Label247.Height = 0.15625!
        Me.Label247.HyperLink = Nothing
        Me.Label247.Left = 1.447917!
        Me.Label247.Name = "Label247"
        Me.Label247.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label247.Tag = ""
        Me.Label247.Text = "To be accorded dignity in his/her personal relationships with staff and other pers" &
    "ons."
        Me.Label247.Top = 1.166667!
        Me.Label247.Width = 4.510417!
        '
        'Label248
        '
        Me.Label248.Height = 0.15625!
        Me.Label248.HyperLink = Nothing
        Me.Label248.Left = 0.9895833!
        Me.Label248.Name = "Label248"
        Me.Label248.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label248.Tag = ""
        Me.Label248.Text = "(2)"
        Me.Label248.Top = 1.322917!
        Me.Label248.Width = 0.1875!
        '
        'Label249
        '
        Me.Label249.Height = 0.2916667!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 1.447917!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label249.Tag = ""
        Me.Label249.Text = "To be accorded safe, healthful and comfortable accommodations, furnishings and equ" &
    "ipment to meet his/her needs."
        Me.Label249.Top = 1.322917!
        Me.Label249.Width = 5.46875!
        '
        'Label250
        '
        Me.Label250.Height = 0.1555556!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 0.9895833!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label250.Tag = ""
        Me.Label250.Text = "(3)"
        Me.Label250.Top = 1.614583!
        Me.Label250.Width = 0.1875!
        '
        'Label251
        '
        Me.Label251.Height = 0.5520833!
        Me.Label251.HyperLink = Nothing
        Me.Label251.Left = 1.447917!
        Me.Label251.Name = "Label251"
        Me.Label251.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label251.Tag = ""
        Me.Label251.Text = resources.GetString("Label251.Text")
        Me.Label251.Top = 1.614583!
        Me.Label251.Width = 5.552083!
        '
        'Label252
        '
        Me.Label252.Height = 0.15625!
        Me.Label252.HyperLink = Nothing
        Me.Label252.Left = 0.9895833!
        Me.Label252.Name = "Label252"
        Me.Label252.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label252.Tag = ""
        Me.Label252.Text = "(4)"
        Me.Label252.Top = 2.166667!
        Me.Label252.Width = 0.1875!
        '
        'Label253
        '
        Me.Label253.Height = 0.4270833!
        Me.Label253.HyperLink = Nothing
        Me.Label253.Left = 1.447917!
        Me.Label253.Name = "Label253"
        Me.Label253.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label253.Tag = ""
        Me.Label253.Text = resources.GetString("Label253.Text")
        Me.Label253.Top = 2.166667!
        Me.Label253.Width = 5.552083!
        '
        'Label254
        '
        Me.Label254.Height = 0.15625!
        Me.Label254.HyperLink = Nothing
        Me.Label254.Left = 0.9895833!
        Me.Label254.Name = "Label254"
        Me.Label254.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label254.Tag = ""
        Me.Label254.Text = "(5)"
        Me.Label254.Top = 2.59375!
        Me.Label254.Width = 0.1875!
        '
        'Label255
        '
        Me.Label255.Height = 0.5625!
        Me.Label255.HyperLink = Nothing
        Me.Label255.Left = 1.447917!
        Me.Label255.Name = "Label255"
        Me.Label255.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label255.Tag = ""
        Me.Label255.Text = resources.GetString("Label255.Text")
        Me.Label255.Top = 2.59375!
        Me.Label255.Width = 5.552083!
        '
        'Label256
        '
        Me.Label256.Height = 0.15625!
        Me.Label256.HyperLink = Nothing
        Me.Label256.Left = 0.9895833!
        Me.Label256.Name = "Label256"
        Me.Label256.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label256.Tag = ""
        Me.Label256.Text = "(6)"
        Me.Label256.Top = 3.15625!
        Me.Label256.Width = 0.1875!
        '
        'Label257
        '
        Me.Label257.Height = 0.1555556!
        Me.Label257.HyperLink = Nothing
        Me.Label257.Left = 1.447917!
        Me.Label257.Name = "Label257"
        Me.Label257.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label257.Tag = ""
        Me.Label257.Text = "Not to be locked in any room, building, or facility premises by day or night."
        Me.Label257.Top = 3.15625!
        Me.Label257.Width = 5.552083!
        '
        'Label258
        '
        Me.Label258.Height = 0.15625!
        Me.Label258.HyperLink = Nothing
        Me.Label258.Left = 0.9895833!
        Me.Label258.Name = "Label258"
        Me.Label258.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label258.Tag = ""
        Me.Label258.Text = "(7)"
        Me.Label258.Top = 3.3125!
        Me.Label258.Width = 0.1874999!
        '
        'Label259
        '
        Me.Label259.Height = 0.3020833!
        Me.Label259.HyperLink = Nothing
        Me.Label259.Left = 1.447917!
        Me.Label259.Name = "Label259"
        Me.Label259.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label259.Tag = ""
        Me.Label259.Text = "Not to be placed in any restraining device, except a supportive restraint approved" &
    " in advance by the licensing agency."
        Me.Label259.Top = 3.3125!
        Me.Label259.Width = 5.552083!
        '
        'Label260
        '
        Me.Label260.Height = 0.2916667!
        Me.Label260.HyperLink = Nothing
        Me.Label260.Left = 0.5833333!
        Me.Label260.Name = "Label260"
        Me.Label260.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label260.Tag = ""
        Me.Label260.Text = "THE REPRESENTATIVE/PARENT/GUARDIAN HAS THE RIGHT TO BE INFORMED OF THE APPROPRIATE " &
    "LICENSING AGENCY TO CONTACT REGARDING COMPLAINTS, WHICH IS:"
        Me.Label260.Top = 3.822917!
        Me.Label260.Width = 6.416667!
        '
        'Line261
        '
        Me.Line261.Height = 0.0!
        Me.Line261.Left = 0.08333334!
        Me.Line261.LineWeight = 0.0!
        Me.Line261.Name = "Line261"
        Me.Line261.Tag = ""
        Me.Line261.Top = 4.291667!
        Me.Line261.Width = 7.3125!
        Me.Line261.X1 = 0.08333334!
        Me.Line261.X2 = 7.395833!
        Me.Line261.Y1 = 4.291667!
        Me.Line261.Y2 = 4.291667!
        '
        'Line29
        '
        Me.Line29.Height = 0.0!
        Me.Line29.Left = 0.08333334!
        Me.Line29.LineWeight = 0.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 8.791667!
        Me.Line29.Width = 7.3125!
        Me.Line29.X1 = 0.08333334!
        Me.Line29.X2 = 7.395833!
        Me.Line29.Y1 = 8.791667!
        Me.Line29.Y2 = 8.791667!
        '
        'Line30
        '
        Me.Line30.Height = 0.0!
        Me.Line30.Left = 0.08333334!
        Me.Line30.LineWeight = 0.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 8.8125!
        Me.Line30.Width = 7.3125!
        Me.Line30.X1 = 0.08333334!
        Me.Line30.X2 = 7.395833!
        Me.Line30.Y1 = 8.8125!
        Me.Line30.Y2 = 8.8125!
        '
        'Line262
        '
        Me.Line262.Height = 0.0!
        Me.Line262.Left = 0.08333334!
        Me.Line262.LineWeight = 0.0!
        Me.Line262.Name = "Line262"
        Me.Line262.Tag = ""
        Me.Line262.Top = 4.583333!
        Me.Line262.Width = 7.3125!
        Me.Line262.X1 = 0.08333334!
        Me.Line262.X2 = 7.395833!
        Me.Line262.Y1 = 4.583333!
        Me.Line262.Y2 = 4.583333!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2083333!
        Me.txtAgencyName.Left = 0.1666667!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 4.739583!
        Me.txtAgencyName.Width = 7.208333!
        '
        'Line266
        '
        Me.Line266.Height = 0.0!
        Me.Line266.Left = 0.08333334!
        Me.Line266.LineWeight = 0.0!
        Me.Line266.Name = "Line266"
        Me.Line266.Tag = ""
        Me.Line266.Top = 5.0!
        Me.Line266.Width = 7.3125!
        Me.Line266.X1 = 0.08333334!
        Me.Line266.X2 = 7.395833!
        Me.Line266.Y1 = 5.0!
        Me.Line266.Y2 = 5.0!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.2083333!
        Me.txtAgencyAddress.Left = 0.1666667!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 5.15625!
        Me.txtAgencyAddress.Width = 7.208333!
        '
        'Line269
        '
        Me.Line269.Height = 0.0!
        Me.Line269.Left = 0.08333334!
        Me.Line269.LineWeight = 0.0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 5.416667!
        Me.Line269.Width = 7.3125!
        Me.Line269.X1 = 0.08333334!
        Me.Line269.X2 = 7.395833!
        Me.Line269.Y1 = 5.416667!
        Me.Line269.Y2 = 5.416667!
        '
        'txtAgencyCity
        '
        Me.txtAgencyCity.DataField = "AgencyCity"
        Me.txtAgencyCity.Height = 0.2083333!
        Me.txtAgencyCity.Left = 0.1666667!
        Me.txtAgencyCity.Name = "txtAgencyCity"
        Me.txtAgencyCity.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyCity.Tag = ""
        Me.txtAgencyCity.Text = "AgencyCity"
        Me.txtAgencyCity.Top = 5.572917!
        Me.txtAgencyCity.Width = 3.916667!
        '
        'Line273
        '
        Me.Line273.Height = 0.0!
        Me.Line273.Left = 0.08333334!
        Me.Line273.LineWeight = 2.0!
        Me.Line273.Name = "Line273"
        Me.Line273.Tag = ""
        Me.Line273.Top = 5.833333!
        Me.Line273.Width = 7.3125!
        Me.Line273.X1 = 0.08333334!
        Me.Line273.X2 = 7.395833!
        Me.Line273.Y1 = 5.833333!
        Me.Line273.Y2 = 5.833333!
        '
        'Line274
        '
        Me.Line274.Height = 0.416666!
        Me.Line274.Left = 4.166667!
        Me.Line274.LineWeight = 0.0!
        Me.Line274.Name = "Line274"
        Me.Line274.Tag = ""
        Me.Line274.Top = 5.416667!
        Me.Line274.Width = 0.0!
        Me.Line274.X1 = 4.166667!
        Me.Line274.X2 = 4.166667!
        Me.Line274.Y1 = 5.416667!
        Me.Line274.Y2 = 5.833333!
        '
        'Line276
        '
        Me.Line276.Height = 0.416666!
        Me.Line276.Left = 5.375!
        Me.Line276.LineWeight = 0.0!
        Me.Line276.Name = "Line276"
        Me.Line276.Tag = ""
        Me.Line276.Top = 5.416667!
        Me.Line276.Width = 0.0!
        Me.Line276.X1 = 5.375!
        Me.Line276.X2 = 5.375!
        Me.Line276.Y1 = 5.416667!
        Me.Line276.Y2 = 5.833333!
        '
        'txtAgencyZipCode
        '
        Me.txtAgencyZipCode.DataField = "AgencyZipCode"
        Me.txtAgencyZipCode.Height = 0.2083333!
        Me.txtAgencyZipCode.Left = 4.291667!
        Me.txtAgencyZipCode.Name = "txtAgencyZipCode"
        Me.txtAgencyZipCode.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyZipCode.Tag = ""
        Me.txtAgencyZipCode.Text = "AgencyZipCode"
        Me.txtAgencyZipCode.Top = 5.572917!
        Me.txtAgencyZipCode.Width = 1.041667!
        '
        'txtAgencyPhoneNumber
        '
        Me.txtAgencyPhoneNumber.DataField = "AgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Height = 0.2083333!
        Me.txtAgencyPhoneNumber.Left = 5.458333!
        Me.txtAgencyPhoneNumber.Name = "txtAgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtAgencyPhoneNumber.Tag = ""
        Me.txtAgencyPhoneNumber.Text = "AgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Top = 5.572917!
        Me.txtAgencyPhoneNumber.Width = 1.916667!
        '
        'Line280
        '
        Me.Line280.Height = 0.0!
        Me.Line280.Left = 0.0!
        Me.Line280.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line280.LineWeight = 0.0!
        Me.Line280.Name = "Line280"
        Me.Line280.Tag = ""
        Me.Line280.Top = 5.916667!
        Me.Line280.Width = 7.479167!
        Me.Line280.X1 = 0.0!
        Me.Line280.X2 = 7.479167!
        Me.Line280.Y1 = 5.916667!
        Me.Line280.Y2 = 5.916667!
        '
        'Label281
        '
        Me.Label281.Height = 0.15625!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 3.25!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label281.Tag = ""
        Me.Label281.Text = "DETACH HERE"
        Me.Label281.Top = 5.927083!
        Me.Label281.Width = 0.8541667!
        '
        'Label282
        '
        Me.Label282.Height = 0.1666667!
        Me.Label282.HyperLink = Nothing
        Me.Label282.Left = 0.5833333!
        Me.Label282.Name = "Label282"
        Me.Label282.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label282.Tag = ""
        Me.Label282.Text = "TO:  PARENT/GUARDIAN/CHILD OR AUTHORIZED REPRESENTATIVE:"
        Me.Label282.Top = 6.166667!
        Me.Label282.Width = 3.78125!
        '
        'Label283
        '
        Me.Label283.Height = 0.1666667!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 5.791667!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label283.Tag = ""
        Me.Label283.Text = "PLACE IN CHILD'S FILE"
        Me.Label283.Top = 6.165972!
        Me.Label283.Width = 1.291667!
        '
        'Line284
        '
        Me.Line284.Height = 0.0!
        Me.Line284.Left = 5.791667!
        Me.Line284.LineWeight = 3.0!
        Me.Line284.Name = "Line284"
        Me.Line284.Tag = ""
        Me.Line284.Top = 6.166667!
        Me.Line284.Width = 1.291666!
        Me.Line284.X1 = 5.791667!
        Me.Line284.X2 = 7.083333!
        Me.Line284.Y1 = 6.166667!
        Me.Line284.Y2 = 6.166667!
        '
        'Line285
        '
        Me.Line285.Height = 0.0!
        Me.Line285.Left = 5.791667!
        Me.Line285.LineWeight = 3.0!
        Me.Line285.Name = "Line285"
        Me.Line285.Tag = ""
        Me.Line285.Top = 6.34375!
        Me.Line285.Width = 1.291666!
        Me.Line285.X1 = 5.791667!
        Me.Line285.X2 = 7.083333!
        Me.Line285.Y1 = 6.34375!
        Me.Line285.Y2 = 6.34375!
        '
        'Label286
        '
        Me.Label286.Height = 0.15625!
        Me.Label286.HyperLink = Nothing
        Me.Label286.Left = 0.5833333!
        Me.Label286.Name = "Label286"
        Me.Label286.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label286.Tag = ""
        Me.Label286.Text = "Upon satisfactory and full disclosure of the personal rights as explained, complet" &
    "e the following acknowledgment:"
        Me.Label286.Top = 6.458333!
        Me.Label286.Width = 5.916667!
        '
        'Label287
        '
        Me.Label287.Height = 0.1666667!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 0.5833333!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label287.Tag = ""
        Me.Label287.Text = "ACKNOWLEDGMENT:"
        Me.Label287.Top = 6.75!
        Me.Label287.Width = 1.229167!
        '
        'Label288
        '
        Me.Label288.Height = 0.1666667!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 1.8125!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label288.Tag = ""
        Me.Label288.Text = "I/We have been personally advised of, and have received a copy of the personal rig" &
    "hts contained in the "
        Me.Label288.Top = 6.75!
        Me.Label288.Width = 5.354167!
        '
        'Label289
        '
        Me.Label289.Height = 0.1666667!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 0.5833333!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label289.Tag = ""
        Me.Label289.Text = "California Code of Regulations, Title 22, at the time of admission to:"
        Me.Label289.Top = 6.895833!
        Me.Label289.Width = 5.354167!
        '
        'Line293
        '
        Me.Line293.Height = 0.0!
        Me.Line293.Left = 0.08333334!
        Me.Line293.LineWeight = 2.0!
        Me.Line293.Name = "Line293"
        Me.Line293.Tag = ""
        Me.Line293.Top = 7.145833!
        Me.Line293.Width = 7.3125!
        Me.Line293.X1 = 0.08333334!
        Me.Line293.X2 = 7.395833!
        Me.Line293.Y1 = 7.145833!
        Me.Line293.Y2 = 7.145833!
        '
        'Label294
        '
        Me.Label294.Height = 0.1458333!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 0.08333334!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label294.Tag = ""
        Me.Label294.Text = "(PRINT THE NAME OF THE FACILITY)"
        Me.Label294.Top = 7.1875!
        Me.Label294.Width = 1.760417!
        '
        'txtProviderName
        '
        Me.txtProviderName.CanGrow = False
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.2083333!
        Me.txtProviderName.Left = 0.08333334!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 7.354167!
        Me.txtProviderName.Width = 2.791667!
        '
        'Label296
        '
        Me.Label296.Height = 0.1458333!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 2.958333!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label296.Tag = ""
        Me.Label296.Text = "(PRINT THE ADDRESS OF THE FACILITY)"
        Me.Label296.Top = 7.1875!
        Me.Label296.Width = 2.125!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.CanGrow = False
        Me.txtProviderAddress.DataField = "ProviderAddress"
        Me.txtProviderAddress.Height = 0.2083333!
        Me.txtProviderAddress.Left = 2.958333!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "ProviderAddress"
        Me.txtProviderAddress.Top = 7.354167!
        Me.txtProviderAddress.Width = 4.416667!
        '
        'Line298
        '
        Me.Line298.Height = 0.0!
        Me.Line298.Left = 0.08333334!
        Me.Line298.LineWeight = 0.0!
        Me.Line298.Name = "Line298"
        Me.Line298.Tag = ""
        Me.Line298.Top = 7.583333!
        Me.Line298.Width = 7.3125!
        Me.Line298.X1 = 0.08333334!
        Me.Line298.X2 = 7.395833!
        Me.Line298.Y1 = 7.583333!
        Me.Line298.Y2 = 7.583333!
        '
        'Line299
        '
        Me.Line299.Height = 0.416666!
        Me.Line299.Left = 2.916667!
        Me.Line299.LineWeight = 0.0!
        Me.Line299.Name = "Line299"
        Me.Line299.Tag = ""
        Me.Line299.Top = 7.166667!
        Me.Line299.Width = 0.0!
        Me.Line299.X1 = 2.916667!
        Me.Line299.X2 = 2.916667!
        Me.Line299.Y1 = 7.166667!
        Me.Line299.Y2 = 7.583333!
        '
        'Label300
        '
        Me.Label300.Height = 0.1458333!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.08333334!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "(PRINT THE NAME OF THE CHILD)"
        Me.Label300.Top = 7.604167!
        Me.Label300.Width = 1.635417!
        '
        'txtChildName
        '
        Me.txtChildName.CanGrow = False
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.2083333!
        Me.txtChildName.Left = 0.08333334!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 7.770833!
        Me.txtChildName.Width = 2.625!
        '
        'Line302
        '
        Me.Line302.Height = 0.0!
        Me.Line302.Left = 0.08333334!
        Me.Line302.LineWeight = 0.0!
        Me.Line302.Name = "Line302"
        Me.Line302.Tag = ""
        Me.Line302.Top = 8.0!
        Me.Line302.Width = 7.3125!
        Me.Line302.X1 = 0.08333334!
        Me.Line302.X2 = 7.395833!
        Me.Line302.Y1 = 8.0!
        Me.Line302.Y2 = 8.0!
        '
        'Label303
        '
        Me.Label303.Height = 0.1458333!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 0.08333334!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label303.Tag = ""
        Me.Label303.Text = "(SIGNATURE OF THE REPRESENTATIVE/PARENT/GUARDIAN)"
        Me.Label303.Top = 8.020833!
        Me.Label303.Width = 3.458333!
        '
        'Line305
        '
        Me.Line305.Height = 0.0!
        Me.Line305.Left = 0.08333334!
        Me.Line305.LineWeight = 0.0!
        Me.Line305.Name = "Line305"
        Me.Line305.Tag = ""
        Me.Line305.Top = 8.395833!
        Me.Line305.Width = 7.3125!
        Me.Line305.X1 = 0.08333334!
        Me.Line305.X2 = 7.395833!
        Me.Line305.Y1 = 8.395833!
        Me.Line305.Y2 = 8.395833!
        '
        'Label306
        '
        Me.Label306.Height = 0.1458333!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.08333334!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label306.Tag = ""
        Me.Label306.Text = "(TITLE OF THE REPRESENTATIVE/PARENT/GUARDIAN)"
        Me.Label306.Top = 8.416667!
        Me.Label306.Width = 3.458333!
        '
        'Label307
        '
        Me.Label307.Height = 0.1458333!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 5.416667!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label307.Tag = ""
        Me.Label307.Text = "(DATE)"
        Me.Label307.Top = 8.416667!
        Me.Label307.Width = 0.3854167!
        '
        'Line308
        '
        Me.Line308.Height = 0.395833!
        Me.Line308.Left = 5.375!
        Me.Line308.LineWeight = 0.0!
        Me.Line308.Name = "Line308"
        Me.Line308.Tag = ""
        Me.Line308.Top = 8.40625!
        Me.Line308.Width = 0.0!
        Me.Line308.X1 = 5.375!
        Me.Line308.X2 = 5.375!
        Me.Line308.Y1 = 8.40625!
        Me.Line308.Y2 = 8.802083!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label20})
        Me.PageFooter.Height = 0.1458333!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label20
        '
        Me.Label20.Height = 0.1458333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "LIC 613A (8/08)"
        Me.Label20.Top = 0.0!
        Me.Label20.Width = 0.7916667!
        '
        'PersonalRightsReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportDev\Documents\CARERepo" &
    "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptPersonalRights]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" &
            "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label263, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label267, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label275, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label247, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label255, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label258, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label259, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label260, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label286, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label243 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label244 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label245 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label246 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label247 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label248 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label249 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label250 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label251 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label252 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label253 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label254 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label255 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label256 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label257 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label258 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label259 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label260 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line261 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line262 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label263 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line266 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label267 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line269 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label270 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAgencyCity As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line273 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line274 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label275 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line276 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtAgencyZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label278 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAgencyPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line280 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label281 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label282 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label283 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line284 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line285 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label286 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label287 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label288 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label289 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line293 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label294 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label296 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line298 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line299 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line302 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line305 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label306 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label307 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line308 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
