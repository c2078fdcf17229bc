Partial Class ProviderPaymentRequestReport_VALSATRO
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderPaymentRequestReport_VALSATRO))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text203 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box92 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box94 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box104 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box105 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box115 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box116 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box126 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box132 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label152 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtWeek1Dates = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box81 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text306 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label209 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtLogoFile = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDivisionLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTimeSheetID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label379 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBarcode = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.txtProgramDisplayCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.StartDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.StartDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReportMonthYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text273 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text302 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box210 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box211 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label213 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line217 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line218 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line219 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label221 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label222 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label223 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line224 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line225 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line226 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line227 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text228 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text229 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text230 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text232 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text233 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text234 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text235 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label236 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box237 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label238 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label239 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label240 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label241 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line242 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line243 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line244 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text245 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text246 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text247 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text248 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label249 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label250 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label251 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label252 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label253 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line254 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line255 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text256 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text257 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text258 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line259 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line260 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line261 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line262 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line263 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text264 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text265 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text266 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text267 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label268 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label269 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label270 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label271 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line272 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label274 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line275 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label276 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label278 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label279 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box280 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label281 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text282 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box283 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box284 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box285 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box286 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box287 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box288 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label289 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label290 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label291 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label292 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label293 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label294 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label295 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label296 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label297 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label298 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label299 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box301 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text303 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label304 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text317 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label338 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line339 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text340 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line341 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text342 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label343 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text344 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text345 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label346 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label347 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Box368 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box369 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label370 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label371 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label372 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label373 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label374 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label375 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label376 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label377 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label378 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PPRCountHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PPRCountFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.AttendanceSheetIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.AttendanceSheetIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtBeginningOfCollation = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEndOfCollation = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPPRCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLastPage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        CType(Me.Text203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeek1Dates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDivisionLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeSheetID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramDisplayCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label338, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label372, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBeginningOfCollation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEndOfCollation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPPRCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text203, Me.Box92, Me.Box94, Me.Box104, Me.Box105, Me.Box115, Me.Box116, Me.Box126, Me.Box132, Me.Label152, Me.Label158, Me.txtWeek1Dates, Me.Box81, Me.Text306})
        Me.Detail.Height = 0.25!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Text203
        '
        Me.Text203.DataField = "WeekNumber"
        Me.Text203.Height = 0.125!
        Me.Text203.Left = 0.08333334!
        Me.Text203.Name = "Text203"
        Me.Text203.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: center"
        Me.Text203.Tag = ""
        Me.Text203.Text = "WeekNumber"
        Me.Text203.Top = 0.0!
        Me.Text203.Width = 1.041667!
        '
        'Box92
        '
        Me.Box92.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box92.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box92.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box92.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box92.Height = 0.25!
        Me.Box92.Left = 1.375!
        Me.Box92.Name = "Box92"
        Me.Box92.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box92.Tag = ""
        Me.Box92.Top = 0.0!
        Me.Box92.Width = 0.5625!
        '
        'Box94
        '
        Me.Box94.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box94.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box94.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box94.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box94.Height = 0.25!
        Me.Box94.Left = 1.9375!
        Me.Box94.Name = "Box94"
        Me.Box94.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box94.Tag = ""
        Me.Box94.Top = 0.0!
        Me.Box94.Width = 0.5625!
        '
        'Box104
        '
        Me.Box104.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box104.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box104.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box104.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box104.Height = 0.25!
        Me.Box104.Left = 2.708333!
        Me.Box104.Name = "Box104"
        Me.Box104.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box104.Tag = ""
        Me.Box104.Top = 0.0!
        Me.Box104.Width = 0.5625!
        '
        'Box105
        '
        Me.Box105.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box105.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box105.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box105.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box105.Height = 0.25!
        Me.Box105.Left = 3.270833!
        Me.Box105.Name = "Box105"
        Me.Box105.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box105.Tag = ""
        Me.Box105.Top = 0.0!
        Me.Box105.Width = 0.5625!
        '
        'Box115
        '
        Me.Box115.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box115.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box115.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box115.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box115.Height = 0.25!
        Me.Box115.Left = 4.041667!
        Me.Box115.Name = "Box115"
        Me.Box115.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box115.Tag = ""
        Me.Box115.Top = 0.0!
        Me.Box115.Width = 0.5625!
        '
        'Box116
        '
        Me.Box116.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box116.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box116.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box116.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box116.Height = 0.25!
        Me.Box116.Left = 4.604167!
        Me.Box116.Name = "Box116"
        Me.Box116.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box116.Tag = ""
        Me.Box116.Top = 0.0!
        Me.Box116.Width = 0.5625!
        '
        'Box126
        '
        Me.Box126.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box126.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box126.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box126.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box126.Height = 0.25!
        Me.Box126.Left = 5.375!
        Me.Box126.Name = "Box126"
        Me.Box126.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box126.Tag = ""
        Me.Box126.Top = 0.0!
        Me.Box126.Width = 1.125!
        '
        'Box132
        '
        Me.Box132.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box132.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box132.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box132.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box132.Height = 0.25!
        Me.Box132.Left = 6.708333!
        Me.Box132.Name = "Box132"
        Me.Box132.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box132.Tag = ""
        Me.Box132.Top = 0.0!
        Me.Box132.Width = 1.208333!
        '
        'Label152
        '
        Me.Label152.Height = 0.2083333!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 5.416667!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label152.Tag = ""
        Me.Label152.Text = "$"
        Me.Label152.Top = 0.02083333!
        Me.Label152.Width = 0.125!
        '
        'Label158
        '
        Me.Label158.Height = 0.2083333!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 6.75!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label158.Tag = ""
        Me.Label158.Text = "$"
        Me.Label158.Top = 0.02083333!
        Me.Label158.Width = 0.125!
        '
        'txtWeek1Dates
        '
        Me.txtWeek1Dates.DataField = "WeekString"
        Me.txtWeek1Dates.Height = 0.125!
        Me.txtWeek1Dates.Left = 0.08333334!
        Me.txtWeek1Dates.Name = "txtWeek1Dates"
        Me.txtWeek1Dates.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-" &
    "align: center"
        Me.txtWeek1Dates.Tag = ""
        Me.txtWeek1Dates.Text = "WeekString"
        Me.txtWeek1Dates.Top = 0.125!
        Me.txtWeek1Dates.Width = 1.041667!
        '
        'Box81
        '
        Me.Box81.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box81.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box81.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box81.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box81.Height = 0.25!
        Me.Box81.Left = 0.04166667!
        Me.Box81.Name = "Box81"
        Me.Box81.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box81.Tag = ""
        Me.Box81.Top = 0.0!
        Me.Box81.Width = 1.125!
        '
        'Text306
        '
        Me.Text306.DataField = "WeekNo"
        Me.Text306.Height = 0.1666667!
        Me.Text306.Left = 1.21875!
        Me.Text306.Name = "Text306"
        Me.Text306.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text306.Tag = ""
        Me.Text306.Text = "WeekNo"
        Me.Text306.Top = 0.0!
        Me.Text306.Visible = False
        Me.Text306.Width = 0.5416667!
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label209, Me.txtLogoFile, Me.txtDivisionLabel, Me.txtTimeSheetID, Me.Label379, Me.txtBarcode, Me.LogoImage, Me.txtProgramDisplayCode, Me.Label14, Me.CheckBox2})
        Me.PageHeader.Height = 1.192333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label209
        '
        Me.Label209.Height = 0.2604167!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 0.004861111!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center"
        Me.Label209.Tag = ""
        Me.Label209.Text = "Child Care Provider Payment Request"
        Me.Label209.Top = 0.4583333!
        Me.Label209.Width = 7.916667!
        '
        'txtLogoFile
        '
        Me.txtLogoFile.DataField = "LogoFile"
        Me.txtLogoFile.Height = 0.2083333!
        Me.txtLogoFile.Left = 1.666667!
        Me.txtLogoFile.Name = "txtLogoFile"
        Me.txtLogoFile.Style = "background-color: Navy; color: Yellow; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtLogoFile.Tag = ""
        Me.txtLogoFile.Text = "LogoFile"
        Me.txtLogoFile.Top = 0.125!
        Me.txtLogoFile.Visible = False
        Me.txtLogoFile.Width = 0.7083333!
        '
        'txtDivisionLabel
        '
        Me.txtDivisionLabel.DataField = "DivisionLabel"
        Me.txtDivisionLabel.Height = 0.4166667!
        Me.txtDivisionLabel.Left = 5.973!
        Me.txtDivisionLabel.Name = "txtDivisionLabel"
        Me.txtDivisionLabel.Style = "background-color: White; color: Black; font-size: 20.25pt; font-weight: bold; t" &
    "ext-align: left; ddo-char-set: 0"
        Me.txtDivisionLabel.Tag = ""
        Me.txtDivisionLabel.Text = "DivisionLabel"
        Me.txtDivisionLabel.Top = 0.031!
        Me.txtDivisionLabel.Width = 0.9170001!
        '
        'txtTimeSheetID
        '
        Me.txtTimeSheetID.DataField = "TimeSheetID"
        Me.txtTimeSheetID.Height = 0.2083333!
        Me.txtTimeSheetID.Left = 6.417!
        Me.txtTimeSheetID.Name = "txtTimeSheetID"
        Me.txtTimeSheetID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 8pt; font-weight: bold; text-align: right"
        Me.txtTimeSheetID.Tag = ""
        Me.txtTimeSheetID.Text = "TimeSheetID"
        Me.txtTimeSheetID.Top = 0.498!
        Me.txtTimeSheetID.Width = 1.021!
        '
        'Label379
        '
        Me.Label379.Height = 0.2604167!
        Me.Label379.HyperLink = Nothing
        Me.Label379.Left = 0.04166667!
        Me.Label379.Name = "Label379"
        Me.Label379.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center"
        Me.Label379.Tag = ""
        Me.Label379.Text = "CalWORKS Stage 1"
        Me.Label379.Top = 0.1875!
        Me.Label379.Width = 7.958333!
        '
        'txtBarcode
        '
        Me.txtBarcode.DataField = "Barcode"
        Me.txtBarcode.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtBarcode.Height = 0.5180556!
        Me.txtBarcode.Left = 7.438!
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.QuietZoneBottom = 0.0!
        Me.txtBarcode.QuietZoneLeft = 0.0!
        Me.txtBarcode.QuietZoneRight = 0.0!
        Me.txtBarcode.QuietZoneTop = 0.0!
        Me.txtBarcode.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.DataMatrix
        Me.txtBarcode.Text = "Barcode1"
        Me.txtBarcode.Top = 0.125!
        Me.txtBarcode.Width = 0.5180556!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.6670002!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.0!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.0!
        Me.LogoImage.Visible = False
        Me.LogoImage.Width = 2.012!
        '
        'txtProgramDisplayCode
        '
        Me.txtProgramDisplayCode.CanGrow = False
        Me.txtProgramDisplayCode.DataField = "DisplayCode"
        Me.txtProgramDisplayCode.Height = 0.4166667!
        Me.txtProgramDisplayCode.Left = 2.1!
        Me.txtProgramDisplayCode.MultiLine = False
        Me.txtProgramDisplayCode.Name = "txtProgramDisplayCode"
        Me.txtProgramDisplayCode.Style = "background-color: White; color: Black; font-size: 16pt; font-weight: bold; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProgramDisplayCode.Tag = ""
        Me.txtProgramDisplayCode.Text = "DisplayCode"
        Me.txtProgramDisplayCode.Top = 0.031!
        Me.txtProgramDisplayCode.Width = 0.917!
        '
        'Label14
        '
        Me.Label14.Height = 0.2083333!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 7.375!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-se" &
    "t: 0"
        Me.Label14.Tag = ""
        Me.Label14.Text = "MWH"
        Me.Label14.Top = 0.984!
        Me.Label14.Width = 0.5000834!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "Variable"
        Me.CheckBox2.Height = 0.2!
        Me.CheckBox2.Left = 7.104001!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 0.984!
        Me.CheckBox2.Width = 0.198!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'StartDateHeader
        '
        Me.StartDateHeader.DataField = "StartDate"
        Me.StartDateHeader.Height = 0.0!
        Me.StartDateHeader.Name = "StartDateHeader"
        '
        'StartDateFooter
        '
        Me.StartDateFooter.Height = 0.0!
        Me.StartDateFooter.Name = "StartDateFooter"
        '
        'ReportMonthYearHeader
        '
        Me.ReportMonthYearHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text273, Me.Text302, Me.Box210, Me.Box211, Me.Label212, Me.Label213, Me.Label214, Me.Label215, Me.Line217, Me.Line218, Me.Line219, Me.Label221, Me.Label222, Me.Label223, Me.Line224, Me.Line225, Me.Line226, Me.Line227, Me.Text228, Me.Text229, Me.Text230, Me.Text232, Me.Text233, Me.Text234, Me.Text235, Me.Label236, Me.Box237, Me.Label238, Me.Label239, Me.Label240, Me.Label241, Me.Line242, Me.Line243, Me.Line244, Me.Text245, Me.Text246, Me.Text247, Me.Text248, Me.Label249, Me.Label250, Me.Label251, Me.Label252, Me.Label253, Me.Line254, Me.Line255, Me.Text256, Me.Text257, Me.Text258, Me.Line259, Me.Line260, Me.Line261, Me.Line262, Me.Line263, Me.Text264, Me.Text265, Me.Text266, Me.Text267, Me.Label268, Me.Label269, Me.Label270, Me.Label271, Me.Line272, Me.Label274, Me.Line275, Me.Label276, Me.Label278, Me.Label279, Me.Box280, Me.Label281, Me.Text282, Me.Box283, Me.Box284, Me.Box285, Me.Box286, Me.Box287, Me.Box288, Me.Label289, Me.Label290, Me.Label291, Me.Label292, Me.Label293, Me.Label294, Me.Label295, Me.Label296, Me.Label297, Me.Label298, Me.Label299, Me.Label300, Me.Box301, Me.Text303, Me.Label304, Me.Label305, Me.Text317, Me.Label338, Me.Line339, Me.Text340, Me.Line341, Me.Text342, Me.Label343, Me.Text344, Me.Text345, Me.Label346, Me.Label347, Me.CheckBox1})
        Me.ReportMonthYearHeader.DataField = "ReportMonthYear"
        Me.ReportMonthYearHeader.Height = 4.55!
        Me.ReportMonthYearHeader.KeepTogether = True
        Me.ReportMonthYearHeader.Name = "ReportMonthYearHeader"
        '
        'Text273
        '
        Me.Text273.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.Text273.DataField = "RegularEveningRate"
        Me.Text273.Height = 0.1666667!
        Me.Text273.Left = 2.25!
        Me.Text273.Name = "Text273"
        Me.Text273.OutputFormat = resources.GetString("Text273.OutputFormat")
        Me.Text273.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; ddo-char-set: 0"
        Me.Text273.Tag = ""
        Me.Text273.Text = "RegularEveningRate"
        Me.Text273.Top = 3.03125!
        Me.Text273.Width = 0.5416667!
        '
        'Text302
        '
        Me.Text302.DataField = "RegularEveningRateType"
        Me.Text302.Height = 0.1666667!
        Me.Text302.Left = 2.833333!
        Me.Text302.Name = "Text302"
        Me.Text302.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.Text302.Tag = ""
        Me.Text302.Text = "RegularEveningRateType"
        Me.Text302.Top = 3.03125!
        Me.Text302.Width = 0.7916667!
        '
        'Box210
        '
        Me.Box210.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box210.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box210.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box210.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box210.Height = 1.166667!
        Me.Box210.Left = 0.04166667!
        Me.Box210.Name = "Box210"
        Me.Box210.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box210.Tag = ""
        Me.Box210.Top = 0.04166667!
        Me.Box210.Width = 3.84375!
        '
        'Box211
        '
        Me.Box211.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box211.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box211.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box211.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box211.Height = 1.166667!
        Me.Box211.Left = 4.072917!
        Me.Box211.Name = "Box211"
        Me.Box211.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box211.Tag = ""
        Me.Box211.Top = 0.04166667!
        Me.Box211.Width = 3.84375!
        '
        'Label212
        '
        Me.Label212.Height = 0.2083333!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 0.08333334!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label212.Tag = ""
        Me.Label212.Text = "Provider Information/Please Report Any Changes"
        Me.Label212.Top = 0.08333334!
        Me.Label212.Width = 3.760417!
        '
        'Label213
        '
        Me.Label213.Height = 0.2083333!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 4.114583!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label213.Tag = ""
        Me.Label213.Text = "Agency Information"
        Me.Label213.Top = 0.08333334!
        Me.Label213.Width = 3.760417!
        '
        'Label214
        '
        Me.Label214.Height = 0.1666667!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 0.1666667!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label214.Tag = ""
        Me.Label214.Text = "Name:"
        Me.Label214.Top = 0.375!
        Me.Label214.Width = 0.5833333!
        '
        'Label215
        '
        Me.Label215.Height = 0.1666667!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 0.1666667!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label215.Tag = ""
        Me.Label215.Text = "Address:"
        Me.Label215.Top = 0.5833333!
        Me.Label215.Width = 0.5833333!
        '
        'Line217
        '
        Me.Line217.Height = 0.0!
        Me.Line217.Left = 0.75!
        Me.Line217.LineWeight = 1.0!
        Me.Line217.Name = "Line217"
        Me.Line217.Tag = ""
        Me.Line217.Top = 0.5416667!
        Me.Line217.Width = 3.09375!
        Me.Line217.X1 = 0.75!
        Me.Line217.X2 = 3.84375!
        Me.Line217.Y1 = 0.5416667!
        Me.Line217.Y2 = 0.5416667!
        '
        'Line218
        '
        Me.Line218.Height = 0.0!
        Me.Line218.Left = 0.75!
        Me.Line218.LineWeight = 1.0!
        Me.Line218.Name = "Line218"
        Me.Line218.Tag = ""
        Me.Line218.Top = 0.75!
        Me.Line218.Width = 3.09375!
        Me.Line218.X1 = 0.75!
        Me.Line218.X2 = 3.84375!
        Me.Line218.Y1 = 0.75!
        Me.Line218.Y2 = 0.75!
        '
        'Line219
        '
        Me.Line219.Height = 0.0!
        Me.Line219.Left = 0.75!
        Me.Line219.LineWeight = 1.0!
        Me.Line219.Name = "Line219"
        Me.Line219.Tag = ""
        Me.Line219.Top = 0.96875!
        Me.Line219.Width = 3.09375!
        Me.Line219.X1 = 0.75!
        Me.Line219.X2 = 3.84375!
        Me.Line219.Y1 = 0.96875!
        Me.Line219.Y2 = 0.96875!
        '
        'Label221
        '
        Me.Label221.Height = 0.1666667!
        Me.Label221.HyperLink = Nothing
        Me.Label221.Left = 4.197917!
        Me.Label221.Name = "Label221"
        Me.Label221.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label221.Tag = ""
        Me.Label221.Text = "Name:"
        Me.Label221.Top = 0.375!
        Me.Label221.Width = 0.5833333!
        '
        'Label222
        '
        Me.Label222.Height = 0.1666667!
        Me.Label222.HyperLink = Nothing
        Me.Label222.Left = 4.197917!
        Me.Label222.Name = "Label222"
        Me.Label222.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label222.Tag = ""
        Me.Label222.Text = "Address:"
        Me.Label222.Top = 0.5729167!
        Me.Label222.Width = 0.5833333!
        '
        'Label223
        '
        Me.Label223.Height = 0.1666667!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 4.197917!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label223.Tag = ""
        Me.Label223.Text = "Phone:"
        Me.Label223.Top = 0.96875!
        Me.Label223.Width = 0.5833333!
        '
        'Line224
        '
        Me.Line224.Height = 0.0!
        Me.Line224.Left = 4.78125!
        Me.Line224.LineWeight = 1.0!
        Me.Line224.Name = "Line224"
        Me.Line224.Tag = ""
        Me.Line224.Top = 0.5416667!
        Me.Line224.Width = 3.083333!
        Me.Line224.X1 = 4.78125!
        Me.Line224.X2 = 7.864583!
        Me.Line224.Y1 = 0.5416667!
        Me.Line224.Y2 = 0.5416667!
        '
        'Line225
        '
        Me.Line225.Height = 0.0!
        Me.Line225.Left = 4.78125!
        Me.Line225.LineWeight = 1.0!
        Me.Line225.Name = "Line225"
        Me.Line225.Tag = ""
        Me.Line225.Top = 0.7395833!
        Me.Line225.Width = 3.083333!
        Me.Line225.X1 = 4.78125!
        Me.Line225.X2 = 7.864583!
        Me.Line225.Y1 = 0.7395833!
        Me.Line225.Y2 = 0.7395833!
        '
        'Line226
        '
        Me.Line226.Height = 0.0!
        Me.Line226.Left = 4.78125!
        Me.Line226.LineWeight = 1.0!
        Me.Line226.Name = "Line226"
        Me.Line226.Tag = ""
        Me.Line226.Top = 0.9375!
        Me.Line226.Width = 3.083333!
        Me.Line226.X1 = 4.78125!
        Me.Line226.X2 = 7.864583!
        Me.Line226.Y1 = 0.9375!
        Me.Line226.Y2 = 0.9375!
        '
        'Line227
        '
        Me.Line227.Height = 0.0!
        Me.Line227.Left = 4.78125!
        Me.Line227.LineWeight = 1.0!
        Me.Line227.Name = "Line227"
        Me.Line227.Tag = ""
        Me.Line227.Top = 1.135417!
        Me.Line227.Width = 3.083333!
        Me.Line227.X1 = 4.78125!
        Me.Line227.X2 = 7.864583!
        Me.Line227.Y1 = 1.135417!
        Me.Line227.Y2 = 1.135417!
        '
        'Text228
        '
        Me.Text228.DataField = "ProviderName"
        Me.Text228.Height = 0.1354167!
        Me.Text228.Left = 0.7916667!
        Me.Text228.Name = "Text228"
        Me.Text228.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text228.Tag = ""
        Me.Text228.Text = "ProviderName"
        Me.Text228.Top = 0.375!
        Me.Text228.Width = 2.65625!
        '
        'Text229
        '
        Me.Text229.DataField = "ProviderStreetAddress"
        Me.Text229.Height = 0.1354167!
        Me.Text229.Left = 0.7916667!
        Me.Text229.Name = "Text229"
        Me.Text229.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text229.Tag = ""
        Me.Text229.Text = "ProviderStreetAddress"
        Me.Text229.Top = 0.5729167!
        Me.Text229.Width = 3.052083!
        '
        'Text230
        '
        Me.Text230.DataField = "ProviderCityStateZip"
        Me.Text230.Height = 0.15625!
        Me.Text230.Left = 0.7916667!
        Me.Text230.Name = "Text230"
        Me.Text230.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text230.Tag = ""
        Me.Text230.Text = "=FixCityStateZip([ProviderCity],[ProviderState],[ProviderZipCode])"
        Me.Text230.Top = 0.78125!
        Me.Text230.Width = 2.802083!
        '
        'Text232
        '
        Me.Text232.DataField = "AgencyName"
        Me.Text232.Height = 0.1354167!
        Me.Text232.Left = 4.822917!
        Me.Text232.Name = "Text232"
        Me.Text232.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text232.Tag = ""
        Me.Text232.Text = "AgencyName"
        Me.Text232.Top = 0.375!
        Me.Text232.Width = 3.041667!
        '
        'Text233
        '
        Me.Text233.DataField = "AgencyStreetAddress"
        Me.Text233.Height = 0.1458333!
        Me.Text233.Left = 4.822917!
        Me.Text233.Name = "Text233"
        Me.Text233.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text233.Tag = ""
        Me.Text233.Text = "AgencyStreetAddress"
        Me.Text233.Top = 0.5625!
        Me.Text233.Width = 3.041667!
        '
        'Text234
        '
        Me.Text234.DataField = "AgencyCityStateZip"
        Me.Text234.Height = 0.15625!
        Me.Text234.Left = 4.822917!
        Me.Text234.Name = "Text234"
        Me.Text234.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text234.Tag = ""
        Me.Text234.Text = "=FixCityStateZip([AgencyCity],[AgencyState],[AgencyZipCode])"
        Me.Text234.Top = 0.7604167!
        Me.Text234.Width = 3.041667!
        '
        'Text235
        '
        Me.Text235.DataField = "AgencyPhone"
        Me.Text235.Height = 0.125!
        Me.Text235.Left = 4.822917!
        Me.Text235.Name = "Text235"
        Me.Text235.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text235.Tag = ""
        Me.Text235.Text = "=FixPhoneFormat([AgencyDepartmentPhone])+', ext.'+[AgencyDepartmentExtension]"
        Me.Text235.Top = 0.9791667!
        Me.Text235.Width = 3.041667!
        '
        'Label236
        '
        Me.Label236.Height = 0.2083333!
        Me.Label236.HyperLink = Nothing
        Me.Label236.Left = 0.04166667!
        Me.Label236.Name = "Label236"
        Me.Label236.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label236.Tag = ""
        Me.Label236.Text = "THIS SECTION MUST BE COMPLETED BY PROVIDER"
        Me.Label236.Top = 3.53125!
        Me.Label236.Width = 7.875!
        '
        'Box237
        '
        Me.Box237.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box237.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box237.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box237.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box237.Height = 2.228917!
        Me.Box237.Left = 0.04166667!
        Me.Box237.Name = "Box237"
        Me.Box237.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box237.Tag = ""
        Me.Box237.Top = 1.302083!
        Me.Box237.Width = 7.875!
        '
        'Label238
        '
        Me.Label238.Height = 0.1770833!
        Me.Label238.HyperLink = Nothing
        Me.Label238.Left = 0.08333334!
        Me.Label238.Name = "Label238"
        Me.Label238.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label238.Tag = ""
        Me.Label238.Text = "Family Information"
        Me.Label238.Top = 1.34375!
        Me.Label238.Width = 7.791667!
        '
        'Label239
        '
        Me.Label239.Height = 0.1666667!
        Me.Label239.HyperLink = Nothing
        Me.Label239.Left = 0.08333334!
        Me.Label239.Name = "Label239"
        Me.Label239.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label239.Tag = ""
        Me.Label239.Text = "Parent Name:"
        Me.Label239.Top = 1.552083!
        Me.Label239.Width = 0.7916667!
        '
        'Label240
        '
        Me.Label240.Height = 0.1666667!
        Me.Label240.HyperLink = Nothing
        Me.Label240.Left = 0.08333334!
        Me.Label240.Name = "Label240"
        Me.Label240.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label240.Tag = ""
        Me.Label240.Text = "Child's Name:"
        Me.Label240.Top = 1.760417!
        Me.Label240.Width = 0.7916667!
        '
        'Label241
        '
        Me.Label241.Height = 0.1666667!
        Me.Label241.HyperLink = Nothing
        Me.Label241.Left = 0.08333334!
        Me.Label241.Name = "Label241"
        Me.Label241.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label241.Tag = ""
        Me.Label241.Text = "DOB:"
        Me.Label241.Top = 1.96875!
        Me.Label241.Width = 0.40625!
        '
        'Line242
        '
        Me.Line242.Height = 0.0!
        Me.Line242.Left = 0.875!
        Me.Line242.LineWeight = 1.0!
        Me.Line242.Name = "Line242"
        Me.Line242.Tag = ""
        Me.Line242.Top = 1.729167!
        Me.Line242.Width = 2.958333!
        Me.Line242.X1 = 0.875!
        Me.Line242.X2 = 3.833333!
        Me.Line242.Y1 = 1.729167!
        Me.Line242.Y2 = 1.729167!
        '
        'Line243
        '
        Me.Line243.Height = 0.0!
        Me.Line243.Left = 0.875!
        Me.Line243.LineWeight = 1.0!
        Me.Line243.Name = "Line243"
        Me.Line243.Tag = ""
        Me.Line243.Top = 1.9375!
        Me.Line243.Width = 2.958333!
        Me.Line243.X1 = 0.875!
        Me.Line243.X2 = 3.833333!
        Me.Line243.Y1 = 1.9375!
        Me.Line243.Y2 = 1.9375!
        '
        'Line244
        '
        Me.Line244.Height = 0.0!
        Me.Line244.Left = 2.25!
        Me.Line244.LineWeight = 1.0!
        Me.Line244.Name = "Line244"
        Me.Line244.Tag = ""
        Me.Line244.Top = 2.385417!
        Me.Line244.Width = 1.583333!
        Me.Line244.X1 = 2.25!
        Me.Line244.X2 = 3.833333!
        Me.Line244.Y1 = 2.385417!
        Me.Line244.Y2 = 2.385417!
        '
        'Text245
        '
        Me.Text245.DataField = "ParentName"
        Me.Text245.Height = 0.1666667!
        Me.Text245.Left = 0.9166667!
        Me.Text245.Name = "Text245"
        Me.Text245.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.Text245.Tag = ""
        Me.Text245.Text = "ParentName"
        Me.Text245.Top = 1.552083!
        Me.Text245.Width = 2.916667!
        '
        'Text246
        '
        Me.Text246.DataField = "ChildName"
        Me.Text246.Height = 0.1666667!
        Me.Text246.Left = 0.9166667!
        Me.Text246.Name = "Text246"
        Me.Text246.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.Text246.Tag = ""
        Me.Text246.Text = "ChildName"
        Me.Text246.Top = 1.760417!
        Me.Text246.Width = 2.916667!
        '
        'Text247
        '
        Me.Text247.DataField = "BirthDate"
        Me.Text247.Height = 0.1666667!
        Me.Text247.Left = 0.9166667!
        Me.Text247.Name = "Text247"
        Me.Text247.OutputFormat = resources.GetString("Text247.OutputFormat")
        Me.Text247.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.Text247.Tag = ""
        Me.Text247.Text = "BirthDate"
        Me.Text247.Top = 1.96875!
        Me.Text247.Width = 2.916667!
        '
        'Text248
        '
        Me.Text248.DataField = "AuthorizationStartDate"
        Me.Text248.Height = 0.1666667!
        Me.Text248.Left = 2.25!
        Me.Text248.Name = "Text248"
        Me.Text248.OutputFormat = resources.GetString("Text248.OutputFormat")
        Me.Text248.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text248.Tag = ""
        Me.Text248.Text = "AuthorizationStartDate"
        Me.Text248.Top = 2.197!
        Me.Text248.Width = 1.572917!
        '
        'Label249
        '
        Me.Label249.Height = 0.1666667!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 0.08333334!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label249.Tag = ""
        Me.Label249.Text = "Current Authorization Period Start Date:"
        Me.Label249.Top = 2.177083!
        Me.Label249.Width = 2.083333!
        '
        'Label250
        '
        Me.Label250.Height = 0.1666667!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 0.08333334!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label250.Tag = ""
        Me.Label250.Text = "Authorized Rate For The Child"
        Me.Label250.Top = 2.447917!
        Me.Label250.Width = 7.791667!
        '
        'Label251
        '
        Me.Label251.Height = 0.1666667!
        Me.Label251.HyperLink = Nothing
        Me.Label251.Left = 0.08333334!
        Me.Label251.Name = "Label251"
        Me.Label251.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label251.Tag = ""
        Me.Label251.Text = "Type of Care:"
        Me.Label251.Top = 2.614583!
        Me.Label251.Width = 0.75!
        '
        'Label252
        '
        Me.Label252.Height = 0.1666667!
        Me.Label252.HyperLink = Nothing
        Me.Label252.Left = 0.08333334!
        Me.Label252.Name = "Label252"
        Me.Label252.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label252.Tag = ""
        Me.Label252.Text = "School Regular Rate (6AM to 6PM):"
        Me.Label252.Top = 2.822917!
        Me.Label252.Width = 2.166667!
        '
        'Label253
        '
        Me.Label253.Height = 0.1666667!
        Me.Label253.HyperLink = Nothing
        Me.Label253.Left = 0.08333334!
        Me.Label253.Name = "Label253"
        Me.Label253.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label253.Tag = ""
        Me.Label253.Text = "Registration Fee:"
        Me.Label253.Top = 3.239583!
        Me.Label253.Width = 1.458333!
        '
        'Line254
        '
        Me.Line254.Height = 0.0!
        Me.Line254.Left = 0.875!
        Me.Line254.LineWeight = 1.0!
        Me.Line254.Name = "Line254"
        Me.Line254.Tag = ""
        Me.Line254.Top = 2.791667!
        Me.Line254.Width = 6.989583!
        Me.Line254.X1 = 0.875!
        Me.Line254.X2 = 7.864583!
        Me.Line254.Y1 = 2.791667!
        Me.Line254.Y2 = 2.791667!
        '
        'Line255
        '
        Me.Line255.Height = 0.0!
        Me.Line255.Left = 2.25!
        Me.Line255.LineWeight = 1.0!
        Me.Line255.Name = "Line255"
        Me.Line255.Tag = ""
        Me.Line255.Top = 3.0!
        Me.Line255.Width = 1.572917!
        Me.Line255.X1 = 2.25!
        Me.Line255.X2 = 3.822917!
        Me.Line255.Y1 = 3.0!
        Me.Line255.Y2 = 3.0!
        '
        'Text256
        '
        Me.Text256.DataField = "ProviderType"
        Me.Text256.Height = 0.1666667!
        Me.Text256.Left = 0.9166667!
        Me.Text256.Name = "Text256"
        Me.Text256.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; ddo-char-set: 0"
        Me.Text256.Tag = ""
        Me.Text256.Text = "ProviderType"
        Me.Text256.Top = 2.604167!
        Me.Text256.Width = 6.958333!
        '
        'Text257
        '
        Me.Text257.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.Text257.DataField = "RegularDaytimeRate"
        Me.Text257.Height = 0.1666667!
        Me.Text257.Left = 2.25!
        Me.Text257.Name = "Text257"
        Me.Text257.OutputFormat = resources.GetString("Text257.OutputFormat")
        Me.Text257.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.Text257.Tag = ""
        Me.Text257.Text = "RegularDaytimeRate"
        Me.Text257.Top = 2.8125!
        Me.Text257.Width = 0.5416667!
        '
        'Text258
        '
        Me.Text258.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.Text258.DataField = "RegistrationFee"
        Me.Text258.Height = 0.1666667!
        Me.Text258.Left = 2.25!
        Me.Text258.Name = "Text258"
        Me.Text258.OutputFormat = resources.GetString("Text258.OutputFormat")
        Me.Text258.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.Text258.Tag = ""
        Me.Text258.Text = "RegistrationFee"
        Me.Text258.Top = 3.239583!
        Me.Text258.Width = 1.375!
        '
        'Line259
        '
        Me.Line259.Height = 0.0!
        Me.Line259.Left = 2.25!
        Me.Line259.LineWeight = 1.0!
        Me.Line259.Name = "Line259"
        Me.Line259.Tag = ""
        Me.Line259.Top = 3.40625!
        Me.Line259.Width = 1.572917!
        Me.Line259.X1 = 2.25!
        Me.Line259.X2 = 3.822917!
        Me.Line259.Y1 = 3.40625!
        Me.Line259.Y2 = 3.40625!
        '
        'Line260
        '
        Me.Line260.Height = 0.0!
        Me.Line260.Left = 5.447917!
        Me.Line260.LineWeight = 1.0!
        Me.Line260.Name = "Line260"
        Me.Line260.Tag = ""
        Me.Line260.Top = 1.729167!
        Me.Line260.Width = 2.427083!
        Me.Line260.X1 = 5.447917!
        Me.Line260.X2 = 7.875!
        Me.Line260.Y1 = 1.729167!
        Me.Line260.Y2 = 1.729167!
        '
        'Line261
        '
        Me.Line261.Height = 0.0!
        Me.Line261.Left = 5.447917!
        Me.Line261.LineWeight = 1.0!
        Me.Line261.Name = "Line261"
        Me.Line261.Tag = ""
        Me.Line261.Top = 1.9375!
        Me.Line261.Width = 2.427083!
        Me.Line261.X1 = 5.447917!
        Me.Line261.X2 = 7.875!
        Me.Line261.Y1 = 1.9375!
        Me.Line261.Y2 = 1.9375!
        '
        'Line262
        '
        Me.Line262.Height = 0.0!
        Me.Line262.Left = 5.447917!
        Me.Line262.LineWeight = 1.0!
        Me.Line262.Name = "Line262"
        Me.Line262.Tag = ""
        Me.Line262.Top = 2.145833!
        Me.Line262.Width = 2.427083!
        Me.Line262.X1 = 5.447917!
        Me.Line262.X2 = 7.875!
        Me.Line262.Y1 = 2.145833!
        Me.Line262.Y2 = 2.145833!
        '
        'Line263
        '
        Me.Line263.Height = 0.0!
        Me.Line263.Left = 5.447917!
        Me.Line263.LineWeight = 1.0!
        Me.Line263.Name = "Line263"
        Me.Line263.Tag = ""
        Me.Line263.Top = 2.385417!
        Me.Line263.Width = 2.427083!
        Me.Line263.X1 = 5.447917!
        Me.Line263.X2 = 7.875!
        Me.Line263.Y1 = 2.385417!
        Me.Line263.Y2 = 2.385417!
        '
        'Text264
        '
        Me.Text264.DataField = "ReportMonthYear"
        Me.Text264.Height = 0.1666667!
        Me.Text264.Left = 5.447917!
        Me.Text264.Name = "Text264"
        Me.Text264.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text264.Tag = ""
        Me.Text264.Text = "ReportMonthYear"
        Me.Text264.Top = 1.552083!
        Me.Text264.Width = 2.427083!
        '
        'Text265
        '
        Me.Text265.DataField = "CaseNumber"
        Me.Text265.Height = 0.1666667!
        Me.Text265.Left = 5.447917!
        Me.Text265.Name = "Text265"
        Me.Text265.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.Text265.Tag = ""
        Me.Text265.Text = "=FormatField([CaseNumber],""FamilyCaseNumber"")"
        Me.Text265.Top = 1.760417!
        Me.Text265.Width = 2.427083!
        '
        'Text266
        '
        Me.Text266.DataField = "ChildFamilyID"
        Me.Text266.Height = 0.1666667!
        Me.Text266.Left = 5.447917!
        Me.Text266.Name = "Text266"
        Me.Text266.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.Text266.Tag = ""
        Me.Text266.Text = "ChildFamilyID"
        Me.Text266.Top = 1.96875!
        Me.Text266.Width = 2.427083!
        '
        'Text267
        '
        Me.Text267.DataField = "AuthorizationStopDate"
        Me.Text267.Height = 0.1666667!
        Me.Text267.Left = 5.447917!
        Me.Text267.Name = "Text267"
        Me.Text267.OutputFormat = resources.GetString("Text267.OutputFormat")
        Me.Text267.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text267.Tag = ""
        Me.Text267.Text = "AuthorizationStopDate"
        Me.Text267.Top = 2.197!
        Me.Text267.Width = 2.427083!
        '
        'Label268
        '
        Me.Label268.Height = 0.1666667!
        Me.Label268.HyperLink = Nothing
        Me.Label268.Left = 4.197917!
        Me.Label268.Name = "Label268"
        Me.Label268.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label268.Tag = ""
        Me.Label268.Text = "Month/Year of Service:"
        Me.Label268.Top = 1.552083!
        Me.Label268.Width = 1.25!
        '
        'Label269
        '
        Me.Label269.Height = 0.1666667!
        Me.Label269.HyperLink = Nothing
        Me.Label269.Left = 4.197917!
        Me.Label269.Name = "Label269"
        Me.Label269.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label269.Tag = ""
        Me.Label269.Text = "Case # :"
        Me.Label269.Top = 1.760417!
        Me.Label269.Width = 1.25!
        '
        'Label270
        '
        Me.Label270.Height = 0.1666667!
        Me.Label270.HyperLink = Nothing
        Me.Label270.Left = 4.197917!
        Me.Label270.Name = "Label270"
        Me.Label270.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label270.Tag = ""
        Me.Label270.Text = "Child/Family ID # :"
        Me.Label270.Top = 1.96875!
        Me.Label270.Width = 1.25!
        '
        'Label271
        '
        Me.Label271.Height = 0.1666667!
        Me.Label271.HyperLink = Nothing
        Me.Label271.Left = 4.197917!
        Me.Label271.Name = "Label271"
        Me.Label271.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label271.Tag = ""
        Me.Label271.Text = "End Date:"
        Me.Label271.Top = 2.177083!
        Me.Label271.Width = 0.6770833!
        '
        'Line272
        '
        Me.Line272.Height = 0.0!
        Me.Line272.Left = 2.25!
        Me.Line272.LineWeight = 1.0!
        Me.Line272.Name = "Line272"
        Me.Line272.Tag = ""
        Me.Line272.Top = 3.197917!
        Me.Line272.Width = 1.572917!
        Me.Line272.X1 = 2.25!
        Me.Line272.X2 = 3.822917!
        Me.Line272.Y1 = 3.197917!
        Me.Line272.Y2 = 3.197917!
        '
        'Label274
        '
        Me.Label274.Height = 0.1666667!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 0.08333334!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label274.Tag = ""
        Me.Label274.Text = "School Evening Rate (6:01PM to 5:59AM):"
        Me.Label274.Top = 3.03125!
        Me.Label274.Width = 2.166667!
        '
        'Line275
        '
        Me.Line275.Height = 0.0!
        Me.Line275.Left = 0.875!
        Me.Line275.LineWeight = 1.0!
        Me.Line275.Name = "Line275"
        Me.Line275.Tag = ""
        Me.Line275.Top = 2.145833!
        Me.Line275.Width = 2.958333!
        Me.Line275.X1 = 0.875!
        Me.Line275.X2 = 3.833333!
        Me.Line275.Y1 = 2.145833!
        Me.Line275.Y2 = 2.145833!
        '
        'Label276
        '
        Me.Label276.Height = 0.2083333!
        Me.Label276.HyperLink = Nothing
        Me.Label276.Left = 4.197917!
        Me.Label276.Name = "Label276"
        Me.Label276.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label276.Tag = ""
        Me.Label276.Text = "Child with a Severe Handicap, Check This Box if Yes:"
        Me.Label276.Top = 3.239583!
        Me.Label276.Width = 2.396083!
        '
        'Label278
        '
        Me.Label278.Height = 0.1354167!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 0.04166667!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label278.Tag = ""
        Me.Label278.Text = "THIS FORM MUST BE COMPLETED IN INK"
        Me.Label278.Top = 3.552083!
        Me.Label278.Width = 1.958333!
        '
        'Label279
        '
        Me.Label279.Height = 0.1458333!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 1.375!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label279.Tag = ""
        Me.Label279.Text = "NUMBER OF CHILD CARE HOURS AND DAYS PROVIDED"
        Me.Label279.Top = 3.795!
        Me.Label279.Width = 5.125!
        '
        'Box280
        '
        Me.Box280.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Height = 0.7395833!
        Me.Box280.Left = 0.04166679!
        Me.Box280.Name = "Box280"
        Me.Box280.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box280.Tag = ""
        Me.Box280.Top = 3.805417!
        Me.Box280.Width = 1.125!
        '
        'Label281
        '
        Me.Label281.Height = 0.4479167!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.08333346!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label281.Tag = ""
        Me.Label281.Text = "                     Weekly Schedule" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sunday/Sat."
        Me.Label281.Top = 3.836667!
        Me.Label281.Width = 1.041667!
        '
        'Text282
        '
        Me.Text282.DataField = "ReportMonthYear"
        Me.Text282.Height = 0.2083333!
        Me.Text282.Left = 0.08333346!
        Me.Text282.Name = "Text282"
        Me.Text282.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-a" &
    "lign: center"
        Me.Text282.Tag = ""
        Me.Text282.Text = "ReportMonthYear"
        Me.Text282.Top = 4.284582!
        Me.Text282.Width = 1.041667!
        '
        'Box283
        '
        Me.Box283.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Height = 0.5729167!
        Me.Box283.Left = 1.375!
        Me.Box283.Name = "Box283"
        Me.Box283.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box283.Tag = ""
        Me.Box283.Top = 3.972083!
        Me.Box283.Width = 1.125!
        '
        'Box284
        '
        Me.Box284.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Height = 0.5729167!
        Me.Box284.Left = 2.708333!
        Me.Box284.Name = "Box284"
        Me.Box284.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box284.Tag = ""
        Me.Box284.Top = 3.972083!
        Me.Box284.Width = 1.125!
        '
        'Box285
        '
        Me.Box285.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Height = 0.5729167!
        Me.Box285.Left = 4.041667!
        Me.Box285.Name = "Box285"
        Me.Box285.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box285.Tag = ""
        Me.Box285.Top = 3.972083!
        Me.Box285.Width = 0.5625!
        '
        'Box286
        '
        Me.Box286.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Height = 0.5729167!
        Me.Box286.Left = 4.604167!
        Me.Box286.Name = "Box286"
        Me.Box286.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box286.Tag = ""
        Me.Box286.Top = 3.972083!
        Me.Box286.Width = 0.5625!
        '
        'Box287
        '
        Me.Box287.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Height = 0.5729167!
        Me.Box287.Left = 5.375!
        Me.Box287.Name = "Box287"
        Me.Box287.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box287.Tag = ""
        Me.Box287.Top = 3.972083!
        Me.Box287.Width = 1.125!
        '
        'Box288
        '
        Me.Box288.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Box288.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Height = 0.75!
        Me.Box288.Left = 6.708333!
        Me.Box288.Name = "Box288"
        Me.Box288.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box288.Tag = ""
        Me.Box288.Top = 3.795!
        Me.Box288.Width = 1.208333!
        '
        'Label289
        '
        Me.Label289.Height = 0.375!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 1.416667!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Daytime Hours" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6:00AM to 6:00PM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Weekdays"
        Me.Label289.Top = 4.003332!
        Me.Label289.Width = 1.041667!
        '
        'Label290
        '
        Me.Label290.Height = 0.1458333!
        Me.Label290.HyperLink = Nothing
        Me.Label290.Left = 1.375!
        Me.Label290.Name = "Label290"
        Me.Label290.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label290.Tag = ""
        Me.Label290.Text = "Hours"
        Me.Label290.Top = 4.388749!
        Me.Label290.Width = 0.5625!
        '
        'Label291
        '
        Me.Label291.Height = 0.1458333!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 1.9375!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label291.Tag = ""
        Me.Label291.Text = "Days"
        Me.Label291.Top = 4.388749!
        Me.Label291.Width = 0.5625!
        '
        'Label292
        '
        Me.Label292.Height = 0.1458333!
        Me.Label292.HyperLink = Nothing
        Me.Label292.Left = 2.708333!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label292.Tag = ""
        Me.Label292.Text = "Hours"
        Me.Label292.Top = 4.388749!
        Me.Label292.Width = 0.5625!
        '
        'Label293
        '
        Me.Label293.Height = 0.1458333!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 3.270833!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label293.Tag = ""
        Me.Label293.Text = "Days"
        Me.Label293.Top = 4.388749!
        Me.Label293.Width = 0.5625!
        '
        'Label294
        '
        Me.Label294.Height = 0.1458333!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 4.041667!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label294.Tag = ""
        Me.Label294.Text = "Hours"
        Me.Label294.Top = 4.388749!
        Me.Label294.Width = 0.5625!
        '
        'Label295
        '
        Me.Label295.Height = 0.1458333!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 4.604167!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label295.Tag = ""
        Me.Label295.Text = "Hours"
        Me.Label295.Top = 4.388749!
        Me.Label295.Width = 0.5625!
        '
        'Label296
        '
        Me.Label296.Height = 0.375!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 2.75!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label296.Tag = ""
        Me.Label296.Text = "Evening Hours" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6:01PM to 5:59AM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Weekdays"
        Me.Label296.Top = 4.003332!
        Me.Label296.Width = 1.041667!
        '
        'Label297
        '
        Me.Label297.Height = 0.3645833!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 4.041667!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label297.Tag = ""
        Me.Label297.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saturday"
        Me.Label297.Top = 4.013749!
        Me.Label297.Width = 0.5625!
        '
        'Label298
        '
        Me.Label298.Height = 0.3645833!
        Me.Label298.HyperLink = Nothing
        Me.Label298.Left = 4.604167!
        Me.Label298.Name = "Label298"
        Me.Label298.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label298.Tag = ""
        Me.Label298.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sunday"
        Me.Label298.Top = 4.013749!
        Me.Label298.Width = 0.5625!
        '
        'Label299
        '
        Me.Label299.Height = 0.4583333!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 5.416667!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label299.Tag = ""
        Me.Label299.Text = "                                Amount Provider is Claiming"
        Me.Label299.Top = 4.024166!
        Me.Label299.Width = 1.0!
        '
        'Label300
        '
        Me.Label300.Height = 0.4583333!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 6.75!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label300.Tag = ""
        Me.Label300.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Office Use Only"
        Me.Label300.Top = 4.044999!
        Me.Label300.Width = 1.125!
        '
        'Box301
        '
        Me.Box301.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box301.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box301.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box301.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box301.Height = 0.1666667!
        Me.Box301.Left = 1.375!
        Me.Box301.Name = "Box301"
        Me.Box301.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box301.Tag = ""
        Me.Box301.Top = 3.805417!
        Me.Box301.Width = 5.125!
        '
        'Text303
        '
        Me.Text303.DataField = "RegularDaytimeRateType"
        Me.Text303.Height = 0.1666667!
        Me.Text303.Left = 2.833333!
        Me.Text303.Name = "Text303"
        Me.Text303.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.Text303.Tag = ""
        Me.Text303.Text = "RegularDaytimeRateType"
        Me.Text303.Top = 2.8125!
        Me.Text303.Width = 0.7916667!
        '
        'Label304
        '
        Me.Label304.Height = 0.15625!
        Me.Label304.HyperLink = Nothing
        Me.Label304.Left = 2.75!
        Me.Label304.Name = "Label304"
        Me.Label304.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label304.Tag = ""
        Me.Label304.Text = "-"
        Me.Label304.Top = 3.041667!
        Me.Label304.Width = 0.1145833!
        '
        'Label305
        '
        Me.Label305.Height = 0.15625!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 2.708333!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label305.Tag = ""
        Me.Label305.Text = "-"
        Me.Label305.Top = 2.822917!
        Me.Label305.Width = 0.1145833!
        '
        'Text317
        '
        Me.Text317.DataField = "ProviderID"
        Me.Text317.Height = 0.1354167!
        Me.Text317.Left = 3.083333!
        Me.Text317.Name = "Text317"
        Me.Text317.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text317.Tag = ""
        Me.Text317.Text = "ProviderID"
        Me.Text317.Top = 0.375!
        Me.Text317.Width = 0.7604167!
        '
        'Label338
        '
        Me.Label338.Height = 0.1666667!
        Me.Label338.HyperLink = Nothing
        Me.Label338.Left = 4.197917!
        Me.Label338.Name = "Label338"
        Me.Label338.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label338.Tag = ""
        Me.Label338.Text = "Vacation Regular Rate (6AM to 6PM):"
        Me.Label338.Top = 2.822917!
        Me.Label338.Width = 2.25!
        '
        'Line339
        '
        Me.Line339.Height = 0.0!
        Me.Line339.Left = 6.447917!
        Me.Line339.LineWeight = 1.0!
        Me.Line339.Name = "Line339"
        Me.Line339.Tag = ""
        Me.Line339.Top = 3.0!
        Me.Line339.Width = 1.416666!
        Me.Line339.X1 = 6.447917!
        Me.Line339.X2 = 7.864583!
        Me.Line339.Y1 = 3.0!
        Me.Line339.Y2 = 3.0!
        '
        'Text340
        '
        Me.Text340.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.Text340.DataField = "VacationDaytimeRate"
        Me.Text340.Height = 0.1666667!
        Me.Text340.Left = 6.489583!
        Me.Text340.Name = "Text340"
        Me.Text340.OutputFormat = resources.GetString("Text340.OutputFormat")
        Me.Text340.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.Text340.Tag = ""
        Me.Text340.Text = "VacationDaytimeRate"
        Me.Text340.Top = 2.822917!
        Me.Text340.Width = 0.5416667!
        '
        'Line341
        '
        Me.Line341.Height = 0.0!
        Me.Line341.Left = 6.447917!
        Me.Line341.LineWeight = 1.0!
        Me.Line341.Name = "Line341"
        Me.Line341.Tag = ""
        Me.Line341.Top = 3.208333!
        Me.Line341.Width = 1.416666!
        Me.Line341.X1 = 6.447917!
        Me.Line341.X2 = 7.864583!
        Me.Line341.Y1 = 3.208333!
        Me.Line341.Y2 = 3.208333!
        '
        'Text342
        '
        Me.Text342.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.Text342.DataField = "VacationEveningRate"
        Me.Text342.Height = 0.1666667!
        Me.Text342.Left = 6.489583!
        Me.Text342.Name = "Text342"
        Me.Text342.OutputFormat = resources.GetString("Text342.OutputFormat")
        Me.Text342.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.Text342.Tag = ""
        Me.Text342.Text = "VacationEveningRate"
        Me.Text342.Top = 3.03125!
        Me.Text342.Width = 0.5416667!
        '
        'Label343
        '
        Me.Label343.Height = 0.1666667!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 4.197917!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label343.Tag = ""
        Me.Label343.Text = "Vacation Evening Rate (6:01PM to 5:59AM):"
        Me.Label343.Top = 3.03125!
        Me.Label343.Width = 2.291667!
        '
        'Text344
        '
        Me.Text344.DataField = "VacationEveningRateType"
        Me.Text344.Height = 0.1666667!
        Me.Text344.Left = 7.072917!
        Me.Text344.Name = "Text344"
        Me.Text344.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.Text344.Tag = ""
        Me.Text344.Text = "VacationEveningRateType"
        Me.Text344.Top = 3.03125!
        Me.Text344.Width = 0.7916667!
        '
        'Text345
        '
        Me.Text345.DataField = "VacationDaytimeRateType"
        Me.Text345.Height = 0.1666667!
        Me.Text345.Left = 7.072917!
        Me.Text345.Name = "Text345"
        Me.Text345.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" &
    "xt-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.Text345.Tag = ""
        Me.Text345.Text = "VacationDaytimeRateType"
        Me.Text345.Top = 2.822917!
        Me.Text345.Width = 0.7916665!
        '
        'Label346
        '
        Me.Label346.Height = 0.15625!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 6.989583!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label346.Tag = ""
        Me.Label346.Text = "-"
        Me.Label346.Top = 3.041667!
        Me.Label346.Width = 0.1145833!
        '
        'Label347
        '
        Me.Label347.Height = 0.15625!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 6.947917!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label347.Tag = ""
        Me.Label347.Text = "-"
        Me.Label347.Top = 2.833333!
        Me.Label347.Width = 0.1145833!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "SeverelyHandicapped"
        Me.CheckBox1.Height = 0.2!
        Me.CheckBox1.Left = 6.608!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 3.22!
        Me.CheckBox1.Width = 0.198!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box368, Me.Box369, Me.Label370, Me.Label371, Me.Label372, Me.Label373, Me.Label374, Me.Label375, Me.Label376, Me.Label377, Me.Label378})
        Me.GroupFooter2.Height = 0.95!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Box368
        '
        Me.Box368.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box368.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box368.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box368.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box368.Height = 0.2916667!
        Me.Box368.Left = 5.375!
        Me.Box368.Name = "Box368"
        Me.Box368.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box368.Tag = ""
        Me.Box368.Top = 0.0!
        Me.Box368.Width = 1.125!
        '
        'Box369
        '
        Me.Box369.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box369.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box369.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box369.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box369.Height = 0.2916667!
        Me.Box369.Left = 6.708333!
        Me.Box369.Name = "Box369"
        Me.Box369.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box369.Tag = ""
        Me.Box369.Top = 0.0!
        Me.Box369.Width = 1.208333!
        '
        'Label370
        '
        Me.Label370.Height = 0.2083333!
        Me.Label370.HyperLink = Nothing
        Me.Label370.Left = 5.416667!
        Me.Label370.Name = "Label370"
        Me.Label370.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label370.Tag = ""
        Me.Label370.Text = "$"
        Me.Label370.Top = 0.04166667!
        Me.Label370.Width = 0.125!
        '
        'Label371
        '
        Me.Label371.Height = 0.2083333!
        Me.Label371.HyperLink = Nothing
        Me.Label371.Left = 6.75!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label371.Tag = ""
        Me.Label371.Text = "$"
        Me.Label371.Top = 0.04166667!
        Me.Label371.Width = 0.125!
        '
        'Label372
        '
        Me.Label372.Height = 0.1666667!
        Me.Label372.HyperLink = Nothing
        Me.Label372.Left = 4.875!
        Me.Label372.Name = "Label372"
        Me.Label372.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label372.Tag = ""
        Me.Label372.Text = "TOTAL:"
        Me.Label372.Top = 0.08333334!
        Me.Label372.Width = 0.5!
        '
        'Label373
        '
        Me.Label373.Height = 0.1666667!
        Me.Label373.HyperLink = Nothing
        Me.Label373.Left = 0.07291666!
        Me.Label373.Name = "Label373"
        Me.Label373.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label373.Tag = ""
        Me.Label373.Text = "1. REPORT ANY CHANGES TO YOUR AGENCY LISTED ABOVE."
        Me.Label373.Top = 0.1145833!
        Me.Label373.Width = 4.677083!
        '
        'Label374
        '
        Me.Label374.Height = 0.1666667!
        Me.Label374.HyperLink = Nothing
        Me.Label374.Left = 0.07291666!
        Me.Label374.Name = "Label374"
        Me.Label374.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label374.Tag = ""
        Me.Label374.Text = "2. PROVIDER MUST NOTIFY AGENCY WHEN CHILD IS ABSENT FIVE CONSECUTIVE DAYS."
        Me.Label374.Top = 0.2604167!
        Me.Label374.Width = 4.677083!
        '
        'Label375
        '
        Me.Label375.Height = 0.1458333!
        Me.Label375.HyperLink = Nothing
        Me.Label375.Left = 0.07291666!
        Me.Label375.Name = "Label375"
        Me.Label375.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label375.Tag = ""
        Me.Label375.Text = "3. CHILD CARE IN EXCESS OF APPROVED RATES AND HOURS IS THE SOLE RESPONSIBILITY OF" &
    " THE PARENT."
        Me.Label375.Top = 0.40625!
        Me.Label375.Width = 5.291667!
        '
        'Label376
        '
        Me.Label376.Height = 0.1458333!
        Me.Label376.HyperLink = Nothing
        Me.Label376.Left = 0.07291666!
        Me.Label376.Name = "Label376"
        Me.Label376.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label376.Tag = ""
        Me.Label376.Text = "4. INCOMPLETE OR INCORRECT PROVIDER PAYMENT RESQUEST WILL BE RETURNED FOR COMPLET" &
    "ION AND"
        Me.Label376.Top = 0.5520833!
        Me.Label376.Width = 5.291667!
        '
        'Label377
        '
        Me.Label377.Height = 0.1458333!
        Me.Label377.HyperLink = Nothing
        Me.Label377.Left = 0.07291666!
        Me.Label377.Name = "Label377"
        Me.Label377.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label377.Tag = ""
        Me.Label377.Text = "    CORRECTION AND WILL HAVE TO BE RESUBMITTED, RESULTING IN A DELAY IN PAYMENT T" &
    "O THE PROVIDER."
        Me.Label377.Top = 0.6770833!
        Me.Label377.Width = 5.395833!
        '
        'Label378
        '
        Me.Label378.Height = 0.1666667!
        Me.Label378.HyperLink = Nothing
        Me.Label378.Left = 0.07291666!
        Me.Label378.Name = "Label378"
        Me.Label378.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label378.Tag = ""
        Me.Label378.Text = "5. PLEASE CALL THE AGENCY LISTED ABOVE IF YOU HAVE ANY QUESTIONS."
        Me.Label378.Top = 0.8229167!
        Me.Label378.Width = 4.677083!
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.0!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Height = 0.0!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        '
        'PPRCountHeader
        '
        Me.PPRCountHeader.DataField = "PPRCount"
        Me.PPRCountHeader.Height = 0.01041667!
        Me.PPRCountHeader.Name = "PPRCountHeader"
        '
        'PPRCountFooter
        '
        Me.PPRCountFooter.Height = 0.0!
        Me.PPRCountFooter.Name = "PPRCountFooter"
        '
        'AttendanceSheetIDHeader
        '
        Me.AttendanceSheetIDHeader.DataField = "TimeSheetID"
        Me.AttendanceSheetIDHeader.Height = 0.0!
        Me.AttendanceSheetIDHeader.Name = "AttendanceSheetIDHeader"
        '
        'AttendanceSheetIDFooter
        '
        Me.AttendanceSheetIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBeginningOfCollation, Me.txtEndOfCollation, Me.TextBox3, Me.TextBox4, Me.txtPPRCount, Me.txtLastPage, Me.Shape1, Me.Shape2, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Line1, Me.Line2, Me.Label5, Me.Label6, Me.Line3, Me.Line4, Me.Label7, Me.Line5, Me.Label8, Me.Line6, Me.Label9, Me.Line7, Me.TextBox7, Me.Label10, Me.TextBox8, Me.Label11, Me.Label12, Me.TextBox9, Me.Label13, Me.CheckBox3, Me.CheckBox4})
        Me.AttendanceSheetIDFooter.Height = 2.468667!
        Me.AttendanceSheetIDFooter.Name = "AttendanceSheetIDFooter"
        Me.AttendanceSheetIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.AttendanceSheetIDFooter.PrintAtBottom = True
        '
        'txtBeginningOfCollation
        '
        Me.txtBeginningOfCollation.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBeginningOfCollation.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBeginningOfCollation.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBeginningOfCollation.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBeginningOfCollation.Height = 0.02013889!
        Me.txtBeginningOfCollation.Left = 6.891!
        Me.txtBeginningOfCollation.Name = "txtBeginningOfCollation"
        Me.txtBeginningOfCollation.Style = "background-color: Black; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtBeginningOfCollation.Tag = ""
        Me.txtBeginningOfCollation.Text = Nothing
        Me.txtBeginningOfCollation.Top = 2.117361!
        Me.txtBeginningOfCollation.Width = 0.7868056!
        '
        'txtEndOfCollation
        '
        Me.txtEndOfCollation.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEndOfCollation.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEndOfCollation.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEndOfCollation.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEndOfCollation.Height = 0.02013889!
        Me.txtEndOfCollation.Left = 6.891!
        Me.txtEndOfCollation.Name = "txtEndOfCollation"
        Me.txtEndOfCollation.Style = "background-color: Black; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.txtEndOfCollation.Tag = ""
        Me.txtEndOfCollation.Text = Nothing
        Me.txtEndOfCollation.Top = 2.274306!
        Me.txtEndOfCollation.Width = 0.7868056!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Height = 0.02013889!
        Me.TextBox3.Left = 6.886139!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: Black; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 2.431944!
        Me.TextBox3.Width = 0.7868056!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Height = 0.02013889!
        Me.TextBox4.Left = 6.891!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: Black; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Top = 1.645833!
        Me.TextBox4.Width = 0.7868056!
        '
        'txtPPRCount
        '
        Me.txtPPRCount.DataField = "PPRCount"
        Me.txtPPRCount.Height = 0.1666667!
        Me.txtPPRCount.Left = 6.479889!
        Me.txtPPRCount.Name = "txtPPRCount"
        Me.txtPPRCount.Style = "background-color: #80FFFF; color: Black; font-family: Microsoft Sans Serif; font" &
    "-size: 8pt; font-weight: bold; text-align: center"
        Me.txtPPRCount.Tag = ""
        Me.txtPPRCount.Text = "PPRCount"
        Me.txtPPRCount.Top = 0.21875!
        Me.txtPPRCount.Visible = False
        Me.txtPPRCount.Width = 0.9583333!
        '
        'txtLastPage
        '
        Me.txtLastPage.DataField = "LastPage"
        Me.txtLastPage.Height = 0.1666667!
        Me.txtLastPage.Left = 6.479889!
        Me.txtLastPage.Name = "txtLastPage"
        Me.txtLastPage.Style = "background-color: #80FFFF; color: Black; font-family: Microsoft Sans Serif; font" &
    "-size: 8pt; font-weight: bold; text-align: center"
        Me.txtLastPage.Tag = ""
        Me.txtLastPage.Text = "LastPage"
        Me.txtLastPage.Top = 0.4583333!
        Me.txtLastPage.Visible = False
        Me.txtLastPage.Width = 0.9583333!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 1.260417!
        Me.Shape1.Left = 0.0007226467!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.0!
        Me.Shape1.Width = 6.5!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.7916667!
        Me.Shape2.Left = 0.0007226467!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 1.260417!
        Me.Shape2.Width = 6.5!
        '
        'Label1
        '
        Me.Label1.Height = 0.5416667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.04238932!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label1.Tag = ""
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.Top = 0.05208333!
        Me.Label1.Width = 6.333333!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.04238932!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Parent Signature:"
        Me.Label2.Top = 0.6770833!
        Me.Label2.Width = 1.0!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.04238932!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Provider Signature:"
        Me.Label3.Top = 0.96875!
        Me.Label3.Width = 1.0!
        '
        'Label4
        '
        Me.Label4.Height = 0.125!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.04238932!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "PLEASE RETURN THE COMPLETED INVOICE TO THE AGENCY LISTED ABOVE"
        Me.Label4.Top = 1.135417!
        Me.Label4.Width = 6.322917!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 1.042389!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.09375!
        Me.Line1.Width = 3.458334!
        Me.Line1.X1 = 1.042389!
        Me.Line1.X2 = 4.500723!
        Me.Line1.Y1 = 1.09375!
        Me.Line1.Y2 = 1.09375!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 1.042389!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.8020833!
        Me.Line2.Width = 3.458334!
        Me.Line2.X1 = 1.042389!
        Me.Line2.X2 = 4.500723!
        Me.Line2.Y1 = 0.8020833!
        Me.Line2.Y2 = 0.8020833!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.636139!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Date:"
        Me.Label5.Top = 0.6770833!
        Me.Label5.Width = 0.3333333!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.636139!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Date:"
        Me.Label6.Top = 0.96875!
        Me.Label6.Width = 0.3333333!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 5.011139!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.8020833!
        Me.Line3.Width = 1.354167!
        Me.Line3.X1 = 5.011139!
        Me.Line3.X2 = 6.365306!
        Me.Line3.Y1 = 0.8020833!
        Me.Line3.Y2 = 0.8020833!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 5.011139!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 1.09375!
        Me.Line4.Width = 1.354167!
        Me.Line4.X1 = 5.011139!
        Me.Line4.X2 = 6.365306!
        Me.Line4.Y1 = 1.09375!
        Me.Line4.Y2 = 1.09375!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.2923893!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 0"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Invoice returned for correction on:"
        Me.Label7.Top = 1.458333!
        Me.Label7.Width = 1.75!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 2.042389!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 1.583333!
        Me.Line5.Width = 1.416667!
        Me.Line5.X1 = 2.042389!
        Me.Line5.X2 = 3.459056!
        Me.Line5.Y1 = 1.583333!
        Me.Line5.Y2 = 1.583333!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.500723!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 0"
        Me.Label8.Tag = ""
        Me.Label8.Text = "By:"
        Me.Label8.Top = 1.458333!
        Me.Label8.Width = 0.25!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 3.750723!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 1.583333!
        Me.Line6.Width = 2.614583!
        Me.Line6.X1 = 3.750723!
        Me.Line6.X2 = 6.365306!
        Me.Line6.Y1 = 1.583333!
        Me.Line6.Y2 = 1.583333!
        '
        'Label9
        '
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.04238932!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 0"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Reason:"
        Me.Label9.Top = 1.822917!
        Me.Label9.Width = 0.4583333!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.5007226!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 1.947917!
        Me.Line7.Width = 5.84375!
        Me.Line7.X1 = 0.5007226!
        Me.Line7.X2 = 6.344472!
        Me.Line7.Y1 = 1.947917!
        Me.Line7.Y2 = 1.947917!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "ProviderAPID"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 0.8627226!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 0"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "ProviderAPID"
        Me.TextBox7.Top = 2.125!
        Me.TextBox7.Width = 1.458333!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0007226467!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char" &
    "-set: 0"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Provider APID:"
        Me.Label10.Top = 2.125!
        Me.Label10.Width = 0.917!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "SchoolID"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 5.469472!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 0"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "SchoolID"
        Me.TextBox8.Top = 2.135417!
        Me.TextBox8.Width = 1.020833!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.886139!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label11.Tag = ""
        Me.Label11.Text = "School ID:"
        Me.Label11.Top = 2.135417!
        Me.Label11.Width = 0.5833333!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.375723!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Provider Phone:"
        Me.Label12.Top = 2.125!
        Me.Label12.Width = 1.073!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "ProviderPhone"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 3.250723!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 0"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "ProviderPhone"
        Me.TextBox9.Top = 2.125!
        Me.TextBox9.Width = 1.302083!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.2927226!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 6.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Variable"
        Me.Label13.Top = 2.302!
        Me.Label13.Width = 1.729167!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "=0"
        Me.CheckBox3.Height = 0.2!
        Me.CheckBox3.Left = 0.03472264!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 1.436!
        Me.CheckBox3.Width = 0.188!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "Variable"
        Me.CheckBox4.Height = 0.2!
        Me.CheckBox4.Left = 0.03472264!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 2.252!
        Me.CheckBox4.Width = 0.2179997!
        '
        'ProviderPaymentRequestReport_VALSATRO
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe.EXAMPLE\Desktop\CARE " &
    "528 VALSATRO Report.mdb"
        OleDBDataSource1.SQL = "Select * From [qrptProviderPaymentRequest]"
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
        Me.Sections.Add(Me.AttendanceSheetIDHeader)
        Me.Sections.Add(Me.PPRCountHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.StartDateHeader)
        Me.Sections.Add(Me.ReportMonthYearHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.StartDateFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.PPRCountFooter)
        Me.Sections.Add(Me.AttendanceSheetIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 1" &
            "0pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Norm" &
            "al"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Headin" &
            "g2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Norm" &
            "al"))
        CType(Me.Text203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeek1Dates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDivisionLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeSheetID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label379, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramDisplayCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text273, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text247, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text258, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text267, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label268, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label269, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label276, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label290, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label292, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label298, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text317, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label338, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text340, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text342, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text344, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label371, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label372, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label373, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label374, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBeginningOfCollation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEndOfCollation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPPRCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
