Partial Class ProviderPaymentRequestReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer

<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderPaymentRequestReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label209 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text203 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWeek1Dates = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box81 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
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
        Me.Text306 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportMonthYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text302 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text273 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text258 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text303 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text257 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text256 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text264 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text265 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text266 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text267 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text248 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text247 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text246 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text245 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text232 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text233 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text234 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text235 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text231 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text230 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text229 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text317 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text228 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label290 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label291 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label292 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label293 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label294 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label295 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label298 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label297 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box210 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box211 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label213 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label216 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line217 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line218 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line219 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line220 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label221 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label222 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label223 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line224 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line225 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line226 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line227 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label236 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box237 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label238 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label239 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label240 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label241 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line242 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line243 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line244 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label249 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label250 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label251 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label252 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label253 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line254 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line255 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line259 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line260 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line261 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line262 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line263 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label268 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label269 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label270 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label271 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line272 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label274 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line275 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.Label296 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label299 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box301 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label304 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label305 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.chkSeverelyHandicapped = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.ReportMonthYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label164 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label165 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box150 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box166 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box167 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label170 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line172 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line173 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line176 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line177 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label180 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label181 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line182 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line183 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label184 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line185 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line187 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line191 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line193 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line195 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text313 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label314 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text315 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label316 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.chkReturned = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.StartDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.StartDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeek1Dates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSeverelyHandicapped, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReturned, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label209})
        Me.PageHeader.Height = 0.3333333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label209
        '
        Me.Label209.Height = 0.2916667!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 0.04166667!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label209.Tag = ""
        Me.Label209.Text = "CalWORKs Child Care Provider Payment Request"
        Me.Label209.Top = 0.04166667!
        Me.Label209.Width = 7.416667!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text203, Me.txtWeek1Dates, Me.Box81, Me.Box92, Me.Box94, Me.Box104, Me.Box105, Me.Box115, Me.Box116, Me.Box126, Me.Box132, Me.Label152, Me.Label158, Me.Text306})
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
        Me.Text203.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text203.Tag = ""
        Me.Text203.Text = "WeekNumber"
        Me.Text203.Top = 0.0!
        Me.Text203.Width = 1.041667!
        '
        'txtWeek1Dates
        '
        Me.txtWeek1Dates.DataField = "WeekString"
        Me.txtWeek1Dates.Height = 0.125!
        Me.txtWeek1Dates.Left = 0.08333334!
        Me.txtWeek1Dates.Name = "txtWeek1Dates"
        Me.txtWeek1Dates.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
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
        Me.Box81.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box81.Tag = ""
        Me.Box81.Top = 0.0!
        Me.Box81.Width = 1.125!
        '
        'Box92
        '
        Me.Box92.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box92.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box92.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box92.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box92.Height = 0.25!
        Me.Box92.Left = 1.416667!
        Me.Box92.Name = "Box92"
        Me.Box92.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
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
        Me.Box94.Left = 1.979167!
        Me.Box94.Name = "Box94"
        Me.Box94.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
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
        Me.Box104.Left = 2.791667!
        Me.Box104.Name = "Box104"
        Me.Box104.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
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
        Me.Box105.Left = 3.354167!
        Me.Box105.Name = "Box105"
        Me.Box105.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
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
        Me.Box115.Left = 4.166667!
        Me.Box115.Name = "Box115"
        Me.Box115.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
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
        Me.Box116.Left = 4.729167!
        Me.Box116.Name = "Box116"
        Me.Box116.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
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
        Me.Box126.Left = 5.541667!
        Me.Box126.Name = "Box126"
        Me.Box126.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box126.Tag = ""
        Me.Box126.Top = 0.0!
        Me.Box126.Width = 0.8333333!
        '
        'Box132
        '
        Me.Box132.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box132.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box132.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box132.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box132.Height = 0.25!
        Me.Box132.Left = 6.625!
        Me.Box132.Name = "Box132"
        Me.Box132.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box132.Tag = ""
        Me.Box132.Top = 0.0!
        Me.Box132.Width = 0.8333333!
        '
        'Label152
        '
        Me.Label152.Height = 0.2083333!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 5.583333!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label152.Tag = ""
        Me.Label152.Text = "$"
        Me.Label152.Top = 0.02083333!
        Me.Label152.Width = 0.125!
        '
        'Label158
        '
        Me.Label158.Height = 0.2083333!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 6.666667!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label158.Tag = ""
        Me.Label158.Text = "$"
        Me.Label158.Top = 0.02083333!
        Me.Label158.Width = 0.125!
        '
        'Text306
        '
        Me.Text306.DataField = "WeekNo"
        Me.Text306.Height = 0.1666667!
        Me.Text306.Left = 1.208333!
        Me.Text306.Name = "Text306"
        Me.Text306.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Text306.Tag = ""
        Me.Text306.Text = "WeekNo"
        Me.Text306.Top = 0.0!
        Me.Text306.Visible = False
        Me.Text306.Width = 0.5416667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportMonthYearHeader
        '
        Me.ReportMonthYearHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line243, Me.Label212, Me.Text302, Me.Text273, Me.Text258, Me.Text303, Me.Text257, Me.Text256, Me.Text264, Me.Text265, Me.Text266, Me.Text267, Me.Text248, Me.Text247, Me.Text246, Me.Text245, Me.Text232, Me.Text233, Me.Text234, Me.Text235, Me.Text231, Me.Text230, Me.Text229, Me.Text317, Me.Text228, Me.Label290, Me.Label291, Me.Label292, Me.Label293, Me.Label294, Me.Label295, Me.Label298, Me.Label297, Me.Box210, Me.Box211, Me.Label213, Me.Label214, Me.Label215, Me.Label216, Me.Line217, Me.Line218, Me.Line219, Me.Line220, Me.Label221, Me.Label222, Me.Label223, Me.Line224, Me.Line225, Me.Line226, Me.Line227, Me.Label236, Me.Box237, Me.Label238, Me.Label239, Me.Label240, Me.Label241, Me.Line242, Me.Line244, Me.Label249, Me.Label250, Me.Label251, Me.Label252, Me.Label253, Me.Line254, Me.Line255, Me.Line259, Me.Line260, Me.Line261, Me.Line262, Me.Line263, Me.Label268, Me.Label269, Me.Label270, Me.Label271, Me.Line272, Me.Label274, Me.Line275, Me.Label278, Me.Label279, Me.Box280, Me.Label281, Me.Text282, Me.Box283, Me.Box284, Me.Box285, Me.Box286, Me.Box287, Me.Box288, Me.Label289, Me.Label296, Me.Label299, Me.Label300, Me.Box301, Me.Label304, Me.Label305, Me.chkSeverelyHandicapped})
        Me.ReportMonthYearHeader.DataField = "ReportMonthYear"
        Me.ReportMonthYearHeader.Height = 4.916667!
        Me.ReportMonthYearHeader.Name = "ReportMonthYearHeader"
        '
        'Text302
        '
        Me.Text302.DataField = "RegularEveningRateType"
        Me.Text302.Height = 0.1666667!
        Me.Text302.Left = 6.541667!
        Me.Text302.Name = "Text302"
        Me.Text302.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text302.Tag = ""
        Me.Text302.Text = "RegularEveningRateType"
        Me.Text302.Top = 3.15625!
        Me.Text302.Width = 0.7916667!
        '
        'Text273
        '
        Me.Text273.DataField = "RegularEveningRate"
        Me.Text273.Height = 0.1666667!
        Me.Text273.Left = 5.958333!
        Me.Text273.Name = "Text273"
        Me.Text273.OutputFormat = resources.GetString("Text273.OutputFormat")
        Me.Text273.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text273.Tag = ""
        Me.Text273.Text = "RegularEveningRate"
        Me.Text273.Top = 3.15625!
        Me.Text273.Width = 0.5416667!
        '
        'Text258
        '
        Me.Text258.CanGrow = False
        Me.Text258.DataField = "RegistrationFee"
        Me.Text258.Height = 0.1979167!
        Me.Text258.Left = 1.25!
        Me.Text258.Name = "Text258"
        Me.Text258.OutputFormat = resources.GetString("Text258.OutputFormat")
        Me.Text258.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text258.Tag = ""
        Me.Text258.Text = "RegistrationFee"
        Me.Text258.Top = 3.364583!
        Me.Text258.Width = 1.75!
        '
        'Text303
        '
        Me.Text303.DataField = "RegularDaytimeRateType"
        Me.Text303.Height = 0.1666667!
        Me.Text303.Left = 2.166667!
        Me.Text303.Name = "Text303"
        Me.Text303.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text303.Tag = ""
        Me.Text303.Text = "RegularDaytimeRateType"
        Me.Text303.Top = 3.15625!
        Me.Text303.Width = 0.8333333!
        '
        'Text257
        '
        Me.Text257.DataField = "RegularDaytimeRate"
        Me.Text257.Height = 0.1666667!
        Me.Text257.Left = 1.583333!
        Me.Text257.Name = "Text257"
        Me.Text257.OutputFormat = resources.GetString("Text257.OutputFormat")
        Me.Text257.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text257.Tag = ""
        Me.Text257.Text = "RegularDaytimeRate"
        Me.Text257.Top = 3.15625!
        Me.Text257.Width = 0.5416667!
        '
        'Text256
        '
        Me.Text256.DataField = "ProviderType"
        Me.Text256.Height = 0.1666667!
        Me.Text256.Left = 1.0!
        Me.Text256.Name = "Text256"
        Me.Text256.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text256.Tag = ""
        Me.Text256.Text = "ProviderType"
        Me.Text256.Top = 2.947917!
        Me.Text256.Width = 6.333333!
        '
        'Text264
        '
        Me.Text264.DataField = "ReportMonthYear"
        Me.Text264.Height = 0.1666667!
        Me.Text264.Left = 5.666667!
        Me.Text264.Name = "Text264"
        Me.Text264.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text264.Tag = ""
        Me.Text264.Text = "ReportMonthYear"
        Me.Text264.Top = 1.864583!
        Me.Text264.Width = 1.666667!
        '
        'Text265
        '
        Me.Text265.DataField = "CaseNumber"
        Me.Text265.Height = 0.1666667!
        Me.Text265.Left = 5.666667!
        Me.Text265.Name = "Text265"
        Me.Text265.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text265.Tag = ""
        Me.Text265.Text = "=FormatField([CaseNumber],""FamilyCaseNumber"")"
        Me.Text265.Top = 2.072917!
        Me.Text265.Width = 1.666667!
        '
        'Text266
        '
        Me.Text266.DataField = "ChildFamilyID"
        Me.Text266.Height = 0.1666667!
        Me.Text266.Left = 5.666667!
        Me.Text266.Name = "Text266"
        Me.Text266.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text266.Tag = ""
        Me.Text266.Text = "ChildFamilyID"
        Me.Text266.Top = 2.28125!
        Me.Text266.Width = 1.666667!
        '
        'Text267
        '
        Me.Text267.DataField = "AuthorizationStopDate"
        Me.Text267.Height = 0.1666667!
        Me.Text267.Left = 5.666667!
        Me.Text267.Name = "Text267"
        Me.Text267.OutputFormat = resources.GetString("Text267.OutputFormat")
        Me.Text267.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text267.Tag = ""
        Me.Text267.Text = "AuthorizationStopDate"
        Me.Text267.Top = 2.489583!
        Me.Text267.Width = 1.666667!
        '
        'Text248
        '
        Me.Text248.DataField = "AuthorizationStartDate"
        Me.Text248.Height = 0.1666667!
        Me.Text248.Left = 2.291667!
        Me.Text248.Name = "Text248"
        Me.Text248.OutputFormat = resources.GetString("Text248.OutputFormat")
        Me.Text248.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text248.Tag = ""
        Me.Text248.Text = "AuthorizationStartDate"
        Me.Text248.Top = 2.489583!
        Me.Text248.Width = 1.708333!
        '
        'Text247
        '
        Me.Text247.DataField = "BirthDate"
        Me.Text247.Height = 0.1666667!
        Me.Text247.Left = 1.0!
        Me.Text247.Name = "Text247"
        Me.Text247.OutputFormat = resources.GetString("Text247.OutputFormat")
        Me.Text247.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text247.Tag = ""
        Me.Text247.Text = "BirthDate"
        Me.Text247.Top = 2.28125!
        Me.Text247.Width = 3.0!
        '
        'Text246
        '
        Me.Text246.DataField = "ChildName"
        Me.Text246.Height = 0.1666667!
        Me.Text246.Left = 1.0!
        Me.Text246.Name = "Text246"
        Me.Text246.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text246.Tag = ""
        Me.Text246.Text = "ChildName"
        Me.Text246.Top = 2.072917!
        Me.Text246.Width = 3.0!
        '
        'Text245
        '
        Me.Text245.DataField = "ParentName"
        Me.Text245.Height = 0.1666667!
        Me.Text245.Left = 1.0!
        Me.Text245.Name = "Text245"
        Me.Text245.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text245.Tag = ""
        Me.Text245.Text = "ParentName"
        Me.Text245.Top = 1.864583!
        Me.Text245.Width = 3.0!
        '
        'Text232
        '
        Me.Text232.DataField = "AgencyName"
        Me.Text232.Height = 0.1666667!
        Me.Text232.Left = 4.583333!
        Me.Text232.Name = "Text232"
        Me.Text232.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text232.Tag = ""
        Me.Text232.Text = "AgencyName"
        Me.Text232.Top = 0.4479167!
        Me.Text232.Width = 2.75!
        '
        'Text233
        '
        Me.Text233.DataField = "AgencyStreetAddress"
        Me.Text233.Height = 0.1666667!
        Me.Text233.Left = 4.583333!
        Me.Text233.Name = "Text233"
        Me.Text233.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text233.Tag = ""
        Me.Text233.Text = "AgencyStreetAddress"
        Me.Text233.Top = 0.6979167!
        Me.Text233.Width = 2.75!
        '
        'Text234
        '
        Me.Text234.DataField = "AgencyCityStateZip"
        Me.Text234.Height = 0.1666667!
        Me.Text234.Left = 4.583333!
        Me.Text234.Name = "Text234"
        Me.Text234.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text234.Tag = ""
        Me.Text234.Text = "AgencyCityStateZip"
        Me.Text234.Top = 0.9479167!
        Me.Text234.Width = 2.75!
        '
        'Text235
        '
        Me.Text235.DataField = "AgencyPhone"
        Me.Text235.Height = 0.1666667!
        Me.Text235.Left = 4.583333!
        Me.Text235.Name = "Text235"
        Me.Text235.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text235.Tag = ""
        Me.Text235.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.Text235.Top = 1.197917!
        Me.Text235.Width = 2.75!
        '
        'Text231
        '
        Me.Text231.DataField = "ProviderPhone"
        Me.Text231.Height = 0.1666667!
        Me.Text231.Left = 0.7916667!
        Me.Text231.Name = "Text231"
        Me.Text231.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text231.Tag = ""
        Me.Text231.Text = "=FormatField([ProviderPhone],""PhoneNumber"")"
        Me.Text231.Top = 1.197917!
        Me.Text231.Width = 2.75!
        '
        'Text230
        '
        Me.Text230.DataField = "ProviderCityStateZip"
        Me.Text230.Height = 0.1666667!
        Me.Text230.Left = 0.7916667!
        Me.Text230.Name = "Text230"
        Me.Text230.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text230.Tag = ""
        Me.Text230.Text = "ProviderCityStateZip"
        Me.Text230.Top = 0.9479167!
        Me.Text230.Width = 2.75!
        '
        'Text229
        '
        Me.Text229.DataField = "ProviderStreetAddress"
        Me.Text229.Height = 0.1666667!
        Me.Text229.Left = 0.7916667!
        Me.Text229.Name = "Text229"
        Me.Text229.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text229.Tag = ""
        Me.Text229.Text = "ProviderStreetAddress"
        Me.Text229.Top = 0.6979167!
        Me.Text229.Width = 2.75!
        '
        'Text317
        '
        Me.Text317.DataField = "ProviderID"
        Me.Text317.Height = 0.1666667!
        Me.Text317.Left = 3.083333!
        Me.Text317.Name = "Text317"
        Me.Text317.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.Text317.Tag = ""
        Me.Text317.Text = "ProviderID"
        Me.Text317.Top = 0.4479167!
        Me.Text317.Width = 0.4583333!
        '
        'Text228
        '
        Me.Text228.DataField = "ProviderName"
        Me.Text228.Height = 0.1666667!
        Me.Text228.Left = 0.7916667!
        Me.Text228.Name = "Text228"
        Me.Text228.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode:" &
    " nowrap"
        Me.Text228.Tag = ""
        Me.Text228.Text = "ProviderName"
        Me.Text228.Top = 0.4479167!
        Me.Text228.Width = 2.25!
        '
        'Label290
        '
        Me.Label290.Height = 0.1458333!
        Me.Label290.HyperLink = Nothing
        Me.Label290.Left = 1.416667!
        Me.Label290.Name = "Label290"
        Me.Label290.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label290.Tag = ""
        Me.Label290.Text = "Hours"
        Me.Label290.Top = 4.770833!
        Me.Label290.Width = 0.5625!
        '
        'Label291
        '
        Me.Label291.Height = 0.1458333!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 1.979167!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label291.Tag = ""
        Me.Label291.Text = "Days"
        Me.Label291.Top = 4.770833!
        Me.Label291.Width = 0.5625!
        '
        'Label292
        '
        Me.Label292.Height = 0.1458333!
        Me.Label292.HyperLink = Nothing
        Me.Label292.Left = 2.791667!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label292.Tag = ""
        Me.Label292.Text = "Hours"
        Me.Label292.Top = 4.770833!
        Me.Label292.Width = 0.5625!
        '
        'Label293
        '
        Me.Label293.Height = 0.1458333!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 3.354167!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label293.Tag = ""
        Me.Label293.Text = "Days"
        Me.Label293.Top = 4.770833!
        Me.Label293.Width = 0.5625!
        '
        'Label294
        '
        Me.Label294.Height = 0.1458333!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 4.166667!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label294.Tag = ""
        Me.Label294.Text = "Hours"
        Me.Label294.Top = 4.770833!
        Me.Label294.Width = 0.5625!
        '
        'Label295
        '
        Me.Label295.Height = 0.1458333!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 4.729167!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label295.Tag = ""
        Me.Label295.Text = "Hours"
        Me.Label295.Top = 4.770833!
        Me.Label295.Width = 0.5625!
        '
        'Label298
        '
        Me.Label298.Height = 0.4583333!
        Me.Label298.HyperLink = Nothing
        Me.Label298.Left = 4.729167!
        Me.Label298.Name = "Label298"
        Me.Label298.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label298.Tag = ""
        Me.Label298.Text = vbCrLf & "Sunday"
        Me.Label298.Top = 4.291667!
        Me.Label298.Width = 0.5625!
        '
        'Label297
        '
        Me.Label297.Height = 0.4583333!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 4.166667!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label297.Tag = ""
        Me.Label297.Text = vbCrLf & "Saturday"
        Me.Label297.Top = 4.291667!
        Me.Label297.Width = 0.5625!
        '
        'Box210
        '
        Me.Box210.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box210.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box210.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box210.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box210.Height = 1.416667!
        Me.Box210.Left = 0.042!
        Me.Box210.Name = "Box210"
        Me.Box210.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box210.Tag = ""
        Me.Box210.Top = 0.042!
        Me.Box210.Width = 3.625!
        '
        'Box211
        '
        Me.Box211.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box211.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box211.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box211.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box211.Height = 1.416667!
        Me.Box211.Left = 3.833333!
        Me.Box211.Name = "Box211"
        Me.Box211.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box211.Tag = ""
        Me.Box211.Top = 0.04166668!
        Me.Box211.Width = 3.625!
        '
        'Label212
        '
        Me.Label212.Height = 0.2083333!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 0.08333334!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label212.Tag = ""
        Me.Label212.Text = "Provider Information/Please Report Any Changes"
        Me.Label212.Top = 0.08333334!
        Me.Label212.Width = 3.541667!
        '
        'Label213
        '
        Me.Label213.Height = 0.2083333!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 3.875!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label213.Tag = ""
        Me.Label213.Text = "Agency Information"
        Me.Label213.Top = 0.08333334!
        Me.Label213.Width = 3.541667!
        '
        'Label214
        '
        Me.Label214.Height = 0.1666667!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 0.1666667!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label214.Tag = ""
        Me.Label214.Text = "Name:"
        Me.Label214.Top = 0.4583333!
        Me.Label214.Width = 0.5833333!
        '
        'Label215
        '
        Me.Label215.Height = 0.1666667!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 0.1666667!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label215.Tag = ""
        Me.Label215.Text = "Address:"
        Me.Label215.Top = 0.7083333!
        Me.Label215.Width = 0.5833333!
        '
        'Label216
        '
        Me.Label216.Height = 0.1666667!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 0.1666667!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label216.Tag = ""
        Me.Label216.Text = "Phone:"
        Me.Label216.Top = 1.208333!
        Me.Label216.Width = 0.5833333!
        '
        'Line217
        '
        Me.Line217.Height = 0.0!
        Me.Line217.Left = 0.75!
        Me.Line217.LineWeight = 0.0!
        Me.Line217.Name = "Line217"
        Me.Line217.Tag = ""
        Me.Line217.Top = 0.625!
        Me.Line217.Width = 2.791667!
        Me.Line217.X1 = 0.75!
        Me.Line217.X2 = 3.541667!
        Me.Line217.Y1 = 0.625!
        Me.Line217.Y2 = 0.625!
        '
        'Line218
        '
        Me.Line218.Height = 0.0!
        Me.Line218.Left = 0.75!
        Me.Line218.LineWeight = 0.0!
        Me.Line218.Name = "Line218"
        Me.Line218.Tag = ""
        Me.Line218.Top = 0.875!
        Me.Line218.Width = 2.791667!
        Me.Line218.X1 = 0.75!
        Me.Line218.X2 = 3.541667!
        Me.Line218.Y1 = 0.875!
        Me.Line218.Y2 = 0.875!
        '
        'Line219
        '
        Me.Line219.Height = 0.0!
        Me.Line219.Left = 0.75!
        Me.Line219.LineWeight = 0.0!
        Me.Line219.Name = "Line219"
        Me.Line219.Tag = ""
        Me.Line219.Top = 1.125!
        Me.Line219.Width = 2.791667!
        Me.Line219.X1 = 0.75!
        Me.Line219.X2 = 3.541667!
        Me.Line219.Y1 = 1.125!
        Me.Line219.Y2 = 1.125!
        '
        'Line220
        '
        Me.Line220.Height = 0.0!
        Me.Line220.Left = 0.75!
        Me.Line220.LineWeight = 0.0!
        Me.Line220.Name = "Line220"
        Me.Line220.Tag = ""
        Me.Line220.Top = 1.375!
        Me.Line220.Width = 2.791667!
        Me.Line220.X1 = 0.75!
        Me.Line220.X2 = 3.541667!
        Me.Line220.Y1 = 1.375!
        Me.Line220.Y2 = 1.375!
        '
        'Label221
        '
        Me.Label221.Height = 0.1666667!
        Me.Label221.HyperLink = Nothing
        Me.Label221.Left = 3.958333!
        Me.Label221.Name = "Label221"
        Me.Label221.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label221.Tag = ""
        Me.Label221.Text = "Name:"
        Me.Label221.Top = 0.4583333!
        Me.Label221.Width = 0.5833333!
        '
        'Label222
        '
        Me.Label222.Height = 0.1666667!
        Me.Label222.HyperLink = Nothing
        Me.Label222.Left = 3.958333!
        Me.Label222.Name = "Label222"
        Me.Label222.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label222.Tag = ""
        Me.Label222.Text = "Address:"
        Me.Label222.Top = 0.7083333!
        Me.Label222.Width = 0.5833333!
        '
        'Label223
        '
        Me.Label223.Height = 0.1666667!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 3.958333!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label223.Tag = ""
        Me.Label223.Text = "Phone:"
        Me.Label223.Top = 1.208333!
        Me.Label223.Width = 0.5833333!
        '
        'Line224
        '
        Me.Line224.Height = 0.0!
        Me.Line224.Left = 4.541667!
        Me.Line224.LineWeight = 0.0!
        Me.Line224.Name = "Line224"
        Me.Line224.Tag = ""
        Me.Line224.Top = 0.625!
        Me.Line224.Width = 2.791666!
        Me.Line224.X1 = 4.541667!
        Me.Line224.X2 = 7.333333!
        Me.Line224.Y1 = 0.625!
        Me.Line224.Y2 = 0.625!
        '
        'Line225
        '
        Me.Line225.Height = 0.0!
        Me.Line225.Left = 4.541667!
        Me.Line225.LineWeight = 0.0!
        Me.Line225.Name = "Line225"
        Me.Line225.Tag = ""
        Me.Line225.Top = 0.875!
        Me.Line225.Width = 2.791666!
        Me.Line225.X1 = 4.541667!
        Me.Line225.X2 = 7.333333!
        Me.Line225.Y1 = 0.875!
        Me.Line225.Y2 = 0.875!
        '
        'Line226
        '
        Me.Line226.Height = 0.0!
        Me.Line226.Left = 4.541667!
        Me.Line226.LineWeight = 0.0!
        Me.Line226.Name = "Line226"
        Me.Line226.Tag = ""
        Me.Line226.Top = 1.125!
        Me.Line226.Width = 2.791666!
        Me.Line226.X1 = 4.541667!
        Me.Line226.X2 = 7.333333!
        Me.Line226.Y1 = 1.125!
        Me.Line226.Y2 = 1.125!
        '
        'Line227
        '
        Me.Line227.Height = 0.0!
        Me.Line227.Left = 4.541667!
        Me.Line227.LineWeight = 0.0!
        Me.Line227.Name = "Line227"
        Me.Line227.Tag = ""
        Me.Line227.Top = 1.375!
        Me.Line227.Width = 2.791666!
        Me.Line227.X1 = 4.541667!
        Me.Line227.X2 = 7.333333!
        Me.Line227.Y1 = 1.375!
        Me.Line227.Y2 = 1.375!
        '
        'Label236
        '
        Me.Label236.Height = 0.2083333!
        Me.Label236.HyperLink = Nothing
        Me.Label236.Left = 0.04166668!
        Me.Label236.Name = "Label236"
        Me.Label236.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label236.Tag = ""
        Me.Label236.Text = "THIS SECTION MUST BE COMPLETED BY PROVIDER"
        Me.Label236.Top = 3.75!
        Me.Label236.Width = 7.416667!
        '
        'Box237
        '
        Me.Box237.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box237.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box237.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box237.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box237.Height = 2.041667!
        Me.Box237.Left = 0.0417!
        Me.Box237.Name = "Box237"
        Me.Box237.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box237.Tag = ""
        Me.Box237.Top = 1.5833!
        Me.Box237.Width = 7.416667!
        '
        'Label238
        '
        Me.Label238.Height = 0.2083333!
        Me.Label238.HyperLink = Nothing
        Me.Label238.Left = 0.08333334!
        Me.Label238.Name = "Label238"
        Me.Label238.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label238.Tag = ""
        Me.Label238.Text = "Family Information"
        Me.Label238.Top = 1.625!
        Me.Label238.Width = 7.333333!
        '
        'Label239
        '
        Me.Label239.Height = 0.1666667!
        Me.Label239.HyperLink = Nothing
        Me.Label239.Left = 0.1666667!
        Me.Label239.Name = "Label239"
        Me.Label239.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label239.Tag = ""
        Me.Label239.Text = "Parent Name:"
        Me.Label239.Top = 1.875!
        Me.Label239.Width = 0.7916667!
        '
        'Label240
        '
        Me.Label240.Height = 0.1666667!
        Me.Label240.HyperLink = Nothing
        Me.Label240.Left = 0.1666667!
        Me.Label240.Name = "Label240"
        Me.Label240.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label240.Tag = ""
        Me.Label240.Text = "Child's Name:"
        Me.Label240.Top = 2.083333!
        Me.Label240.Width = 0.7916667!
        '
        'Label241
        '
        Me.Label241.Height = 0.1666667!
        Me.Label241.HyperLink = Nothing
        Me.Label241.Left = 0.1666667!
        Me.Label241.Name = "Label241"
        Me.Label241.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label241.Tag = ""
        Me.Label241.Text = "DOB:"
        Me.Label241.Top = 2.291667!
        Me.Label241.Width = 0.40625!
        '
        'Line242
        '
        Me.Line242.Height = 0.0!
        Me.Line242.Left = 0.9580001!
        Me.Line242.LineWeight = 0.0!
        Me.Line242.Name = "Line242"
        Me.Line242.Tag = ""
        Me.Line242.Top = 2.042!
        Me.Line242.Width = 3.041667!
        Me.Line242.X1 = 0.9580001!
        Me.Line242.X2 = 3.999667!
        Me.Line242.Y1 = 2.042!
        Me.Line242.Y2 = 2.042!
        '
        'Line243
        '
        Me.Line243.Height = 0.0!
        Me.Line243.Left = 0.9583333!
        Me.Line243.LineWeight = 0.0!
        Me.Line243.Name = "Line243"
        Me.Line243.Tag = ""
        Me.Line243.Top = 2.25!
        Me.Line243.Width = 3.041667!
        Me.Line243.X1 = 0.9583333!
        Me.Line243.X2 = 4.0!
        Me.Line243.Y1 = 2.25!
        Me.Line243.Y2 = 2.25!
        '
        'Line244
        '
        Me.Line244.Height = 0.0!
        Me.Line244.Left = 2.25!
        Me.Line244.LineWeight = 0.0!
        Me.Line244.Name = "Line244"
        Me.Line244.Tag = ""
        Me.Line244.Top = 2.666667!
        Me.Line244.Width = 1.75!
        Me.Line244.X1 = 2.25!
        Me.Line244.X2 = 4.0!
        Me.Line244.Y1 = 2.666667!
        Me.Line244.Y2 = 2.666667!
        '
        'Label249
        '
        Me.Label249.Height = 0.1666667!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 0.1666667!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label249.Tag = ""
        Me.Label249.Text = "Current Authorization Period Start Date:"
        Me.Label249.Top = 2.5!
        Me.Label249.Width = 2.083333!
        '
        'Label250
        '
        Me.Label250.Height = 0.1875!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 0.08333334!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: cente" &
    "r; ddo-char-set: 1"
        Me.Label250.Tag = ""
        Me.Label250.Text = "Authorized Rate For The Child"
        Me.Label250.Top = 2.75!
        Me.Label250.Width = 7.333333!
        '
        'Label251
        '
        Me.Label251.Height = 0.2083333!
        Me.Label251.HyperLink = Nothing
        Me.Label251.Left = 0.1666667!
        Me.Label251.Name = "Label251"
        Me.Label251.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label251.Tag = ""
        Me.Label251.Text = "Type of Care:"
        Me.Label251.Top = 2.958333!
        Me.Label251.Width = 0.75!
        '
        'Label252
        '
        Me.Label252.Height = 0.2083333!
        Me.Label252.HyperLink = Nothing
        Me.Label252.Left = 0.1666667!
        Me.Label252.Name = "Label252"
        Me.Label252.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label252.Tag = ""
        Me.Label252.Text = "Regular Rate: 6AM to 6PM "
        Me.Label252.Top = 3.166667!
        Me.Label252.Width = 1.375!
        '
        'Label253
        '
        Me.Label253.Height = 0.1979167!
        Me.Label253.HyperLink = Nothing
        Me.Label253.Left = 0.1666667!
        Me.Label253.Name = "Label253"
        Me.Label253.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label253.Tag = ""
        Me.Label253.Text = "Registration Fee:"
        Me.Label253.Top = 3.375!
        Me.Label253.Width = 1.041667!
        '
        'Line254
        '
        Me.Line254.Height = 0.0!
        Me.Line254.Left = 0.9583333!
        Me.Line254.LineWeight = 0.0!
        Me.Line254.Name = "Line254"
        Me.Line254.Tag = ""
        Me.Line254.Top = 3.125!
        Me.Line254.Width = 6.375!
        Me.Line254.X1 = 0.9583333!
        Me.Line254.X2 = 7.333333!
        Me.Line254.Y1 = 3.125!
        Me.Line254.Y2 = 3.125!
        '
        'Line255
        '
        Me.Line255.Height = 0.0!
        Me.Line255.Left = 1.541667!
        Me.Line255.LineWeight = 0.0!
        Me.Line255.Name = "Line255"
        Me.Line255.Tag = ""
        Me.Line255.Top = 3.333333!
        Me.Line255.Width = 1.458333!
        Me.Line255.X1 = 1.541667!
        Me.Line255.X2 = 3.0!
        Me.Line255.Y1 = 3.333333!
        Me.Line255.Y2 = 3.333333!
        '
        'Line259
        '
        Me.Line259.Height = 0.0!
        Me.Line259.Left = 1.208333!
        Me.Line259.LineWeight = 0.0!
        Me.Line259.Name = "Line259"
        Me.Line259.Tag = ""
        Me.Line259.Top = 3.541667!
        Me.Line259.Width = 1.791667!
        Me.Line259.X1 = 1.208333!
        Me.Line259.X2 = 3.0!
        Me.Line259.Y1 = 3.541667!
        Me.Line259.Y2 = 3.541667!
        '
        'Line260
        '
        Me.Line260.Height = 0.0!
        Me.Line260.Left = 5.625!
        Me.Line260.LineWeight = 0.0!
        Me.Line260.Name = "Line260"
        Me.Line260.Tag = ""
        Me.Line260.Top = 2.041667!
        Me.Line260.Width = 1.708333!
        Me.Line260.X1 = 5.625!
        Me.Line260.X2 = 7.333333!
        Me.Line260.Y1 = 2.041667!
        Me.Line260.Y2 = 2.041667!
        '
        'Line261
        '
        Me.Line261.Height = 0.0!
        Me.Line261.Left = 5.625!
        Me.Line261.LineWeight = 0.0!
        Me.Line261.Name = "Line261"
        Me.Line261.Tag = ""
        Me.Line261.Top = 2.25!
        Me.Line261.Width = 1.708333!
        Me.Line261.X1 = 5.625!
        Me.Line261.X2 = 7.333333!
        Me.Line261.Y1 = 2.25!
        Me.Line261.Y2 = 2.25!
        '
        'Line262
        '
        Me.Line262.Height = 0.0!
        Me.Line262.Left = 5.625!
        Me.Line262.LineWeight = 0.0!
        Me.Line262.Name = "Line262"
        Me.Line262.Tag = ""
        Me.Line262.Top = 2.458333!
        Me.Line262.Width = 1.708333!
        Me.Line262.X1 = 5.625!
        Me.Line262.X2 = 7.333333!
        Me.Line262.Y1 = 2.458333!
        Me.Line262.Y2 = 2.458333!
        '
        'Line263
        '
        Me.Line263.Height = 0.0!
        Me.Line263.Left = 5.625!
        Me.Line263.LineWeight = 0.0!
        Me.Line263.Name = "Line263"
        Me.Line263.Tag = ""
        Me.Line263.Top = 2.666667!
        Me.Line263.Width = 1.708333!
        Me.Line263.X1 = 5.625!
        Me.Line263.X2 = 7.333333!
        Me.Line263.Y1 = 2.666667!
        Me.Line263.Y2 = 2.666667!
        '
        'Label268
        '
        Me.Label268.Height = 0.1666667!
        Me.Label268.HyperLink = Nothing
        Me.Label268.Left = 4.375!
        Me.Label268.Name = "Label268"
        Me.Label268.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label268.Tag = ""
        Me.Label268.Text = "Month/Year of Service:"
        Me.Label268.Top = 1.875!
        Me.Label268.Width = 1.25!
        '
        'Label269
        '
        Me.Label269.Height = 0.1666667!
        Me.Label269.HyperLink = Nothing
        Me.Label269.Left = 4.375!
        Me.Label269.Name = "Label269"
        Me.Label269.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label269.Tag = ""
        Me.Label269.Text = "Case # :"
        Me.Label269.Top = 2.083333!
        Me.Label269.Width = 1.25!
        '
        'Label270
        '
        Me.Label270.Height = 0.1875!
        Me.Label270.HyperLink = Nothing
        Me.Label270.Left = 4.375!
        Me.Label270.Name = "Label270"
        Me.Label270.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label270.Tag = ""
        Me.Label270.Text = "Child/Family ID # :"
        Me.Label270.Top = 2.291667!
        Me.Label270.Width = 1.25!
        '
        'Label271
        '
        Me.Label271.Height = 0.1666667!
        Me.Label271.HyperLink = Nothing
        Me.Label271.Left = 4.375!
        Me.Label271.Name = "Label271"
        Me.Label271.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label271.Tag = ""
        Me.Label271.Text = "End Date:"
        Me.Label271.Top = 2.5!
        Me.Label271.Width = 0.6770833!
        '
        'Line272
        '
        Me.Line272.Height = 0.0!
        Me.Line272.Left = 5.916667!
        Me.Line272.LineWeight = 0.0!
        Me.Line272.Name = "Line272"
        Me.Line272.Tag = ""
        Me.Line272.Top = 3.333333!
        Me.Line272.Width = 1.416666!
        Me.Line272.X1 = 5.916667!
        Me.Line272.X2 = 7.333333!
        Me.Line272.Y1 = 3.333333!
        Me.Line272.Y2 = 3.333333!
        '
        'Label274
        '
        Me.Label274.Height = 0.2083333!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 3.208333!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label274.Tag = ""
        Me.Label274.Text = "Evening Rate: 6:01PM to 5:59AM and or Weekend Rates:"
        Me.Label274.Top = 3.166667!
        Me.Label274.Width = 2.833333!
        '
        'Line275
        '
        Me.Line275.Height = 0.0!
        Me.Line275.Left = 0.9583333!
        Me.Line275.LineWeight = 0.0!
        Me.Line275.Name = "Line275"
        Me.Line275.Tag = ""
        Me.Line275.Top = 2.458333!
        Me.Line275.Width = 3.041667!
        Me.Line275.X1 = 0.9583333!
        Me.Line275.X2 = 4.0!
        Me.Line275.Y1 = 2.458333!
        Me.Line275.Y2 = 2.458333!
        '
        'Label278
        '
        Me.Label278.Height = 0.1354167!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 0.04166668!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "color: Black; font-family: Times New Roman; font-size: 6pt; font-weight: normal; " &
    "text-align: left"
        Me.Label278.Tag = ""
        Me.Label278.Text = "THIS FORM MUST BE COMPLETED IN INK"
        Me.Label278.Top = 3.791667!
        Me.Label278.Width = 1.958333!
        '
        'Label279
        '
        Me.Label279.Height = 0.1770833!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 1.416667!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label279.Tag = ""
        Me.Label279.Text = "NUMBER OF CHILD CARE HOURS AND DAYS PROVIDED"
        Me.Label279.Top = 4.03125!
        Me.Label279.Width = 4.958333!
        '
        'Box280
        '
        Me.Box280.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box280.Height = 0.875!
        Me.Box280.Left = 0.04166668!
        Me.Box280.Name = "Box280"
        Me.Box280.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box280.Tag = ""
        Me.Box280.Top = 4.041667!
        Me.Box280.Width = 1.125!
        '
        'Label281
        '
        Me.Label281.Height = 0.5416667!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.08333334!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label281.Tag = ""
        Me.Label281.Text = "Weekly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Schedule" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sunday/Sat."
        Me.Label281.Top = 4.125!
        Me.Label281.Width = 1.041667!
        '
        'Text282
        '
        Me.Text282.DataField = "ReportMonthYear"
        Me.Text282.Height = 0.2083333!
        Me.Text282.Left = 0.08333334!
        Me.Text282.Name = "Text282"
        Me.Text282.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" &
    "do-char-set: 1"
        Me.Text282.Tag = ""
        Me.Text282.Text = "ReportMonthYear"
        Me.Text282.Top = 4.666667!
        Me.Text282.Width = 1.041667!
        '
        'Box283
        '
        Me.Box283.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box283.Height = 0.7083333!
        Me.Box283.Left = 1.416667!
        Me.Box283.Name = "Box283"
        Me.Box283.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box283.Tag = ""
        Me.Box283.Top = 4.208333!
        Me.Box283.Width = 1.125!
        '
        'Box284
        '
        Me.Box284.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box284.Height = 0.7083333!
        Me.Box284.Left = 2.791667!
        Me.Box284.Name = "Box284"
        Me.Box284.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box284.Tag = ""
        Me.Box284.Top = 4.208333!
        Me.Box284.Width = 1.125!
        '
        'Box285
        '
        Me.Box285.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box285.Height = 0.7083333!
        Me.Box285.Left = 4.166667!
        Me.Box285.Name = "Box285"
        Me.Box285.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box285.Tag = ""
        Me.Box285.Top = 4.208333!
        Me.Box285.Width = 0.5625!
        '
        'Box286
        '
        Me.Box286.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box286.Height = 0.7083333!
        Me.Box286.Left = 4.729167!
        Me.Box286.Name = "Box286"
        Me.Box286.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box286.Tag = ""
        Me.Box286.Top = 4.208333!
        Me.Box286.Width = 0.5625!
        '
        'Box287
        '
        Me.Box287.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box287.Height = 0.7083333!
        Me.Box287.Left = 5.541667!
        Me.Box287.Name = "Box287"
        Me.Box287.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box287.Tag = ""
        Me.Box287.Top = 4.208333!
        Me.Box287.Width = 0.8333333!
        '
        'Box288
        '
        Me.Box288.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box288.Height = 0.875!
        Me.Box288.Left = 6.625!
        Me.Box288.Name = "Box288"
        Me.Box288.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box288.Tag = ""
        Me.Box288.Top = 4.041667!
        Me.Box288.Width = 0.8333333!
        '
        'Label289
        '
        Me.Label289.Height = 0.4583333!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 1.458333!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Daytime Hours" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6:00AM to 6:00PM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Weekdays"
        Me.Label289.Top = 4.291667!
        Me.Label289.Width = 1.041667!
        '
        'Label296
        '
        Me.Label296.Height = 0.4583333!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 2.833333!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label296.Tag = ""
        Me.Label296.Text = "Evening Hours" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6:01PM to 5:59AM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Weekdays"
        Me.Label296.Top = 4.291667!
        Me.Label296.Width = 1.041667!
        '
        'Label299
        '
        Me.Label299.Height = 0.4583333!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 5.583333!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label299.Tag = ""
        Me.Label299.Text = "Amount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Provider is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Claiming"
        Me.Label299.Top = 4.291667!
        Me.Label299.Width = 0.75!
        '
        'Label300
        '
        Me.Label300.Height = 0.4583333!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 6.666667!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label300.Tag = ""
        Me.Label300.Text = vbCrLf & "Office Use" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Only"
        Me.Label300.Top = 4.291667!
        Me.Label300.Width = 0.75!
        '
        'Box301
        '
        Me.Box301.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box301.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box301.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box301.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box301.Height = 0.1666667!
        Me.Box301.Left = 1.416667!
        Me.Box301.Name = "Box301"
        Me.Box301.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box301.Tag = ""
        Me.Box301.Top = 4.041667!
        Me.Box301.Width = 4.958333!
        '
        'Label304
        '
        Me.Label304.Height = 0.15625!
        Me.Label304.HyperLink = Nothing
        Me.Label304.Left = 6.458333!
        Me.Label304.Name = "Label304"
        Me.Label304.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label304.Tag = ""
        Me.Label304.Text = "-"
        Me.Label304.Top = 3.166667!
        Me.Label304.Width = 0.1145833!
        '
        'Label305
        '
        Me.Label305.Height = 0.15625!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 2.083333!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label305.Tag = ""
        Me.Label305.Text = "-"
        Me.Label305.Top = 3.166667!
        Me.Label305.Width = 0.1145833!
        '
        'chkSeverelyHandicapped
        '
        Me.chkSeverelyHandicapped.CheckAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSeverelyHandicapped.DataField = "SeverelyHandicapped"
        Me.chkSeverelyHandicapped.Height = 0.1979167!
        Me.chkSeverelyHandicapped.Left = 3.208!
        Me.chkSeverelyHandicapped.Name = "chkSeverelyHandicapped"
        Me.chkSeverelyHandicapped.Style = "font-family: Times New Roman; font-size: 8pt"
        Me.chkSeverelyHandicapped.Text = "Child with a Severe Handicap, Check This Box if Yes"
        Me.chkSeverelyHandicapped.Top = 3.375!
        Me.chkSeverelyHandicapped.Width = 2.625!
        '
        'ReportMonthYearFooter
        '
        Me.ReportMonthYearFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label164, Me.Label165, Me.Label171, Me.Label168, Me.Box150, Me.Label157, Me.Box166, Me.Box167, Me.Label169, Me.Label170, Me.Line172, Me.Line173, Me.Label174, Me.Label175, Me.Line176, Me.Line177, Me.Label178, Me.Label179, Me.Label180, Me.Label181, Me.Line182, Me.Line183, Me.Label184, Me.Line185, Me.Label186, Me.Line187, Me.Label190, Me.Line191, Me.Label192, Me.Line193, Me.Label194, Me.Line195, Me.Text313, Me.Label314, Me.Text315, Me.Label316, Me.chkReturned})
        Me.ReportMonthYearFooter.Height = 3.458333!
        Me.ReportMonthYearFooter.Name = "ReportMonthYearFooter"
        Me.ReportMonthYearFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label164
        '
        Me.Label164.Height = 0.7916667!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 0.08333334!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label164.Tag = ""
        Me.Label164.Text = resources.GetString("Label164.Text")
        Me.Label164.Top = 0.125!
        Me.Label164.Width = 7.375!
        '
        'Label165
        '
        Me.Label165.Height = 0.1666667!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 5.041667!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label165.Tag = ""
        Me.Label165.Text = "TOTAL:"
        Me.Label165.Top = 0.07291666!
        Me.Label165.Width = 0.5!
        '
        'Label171
        '
        Me.Label171.Height = 0.125!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 0.08333334!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "color: Black; font-family: Times New Roman; font-size: 6pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label171.Tag = ""
        Me.Label171.Text = "PLEASE RETURN THE COMPLETED INVOICE TO THE AGENCY LISTED ABOVE"
        Me.Label171.Top = 2.083333!
        Me.Label171.Width = 7.333333!
        '
        'Label168
        '
        Me.Label168.Height = 0.5416667!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 0.08333334!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label168.Tag = ""
        Me.Label168.Text = resources.GetString("Label168.Text")
        Me.Label168.Top = 1.0!
        Me.Label168.Width = 7.375!
        '
        'Box150
        '
        Me.Box150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box150.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box150.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box150.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box150.Height = 0.2916667!
        Me.Box150.Left = 5.541667!
        Me.Box150.Name = "Box150"
        Me.Box150.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box150.Tag = ""
        Me.Box150.Top = 0.0!
        Me.Box150.Width = 0.8333333!
        '
        'Label157
        '
        Me.Label157.Height = 0.2083333!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 5.583333!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label157.Tag = ""
        Me.Label157.Text = "$"
        Me.Label157.Top = 0.04166668!
        Me.Label157.Width = 0.125!
        '
        'Box166
        '
        Me.Box166.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box166.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box166.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box166.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box166.Height = 1.25!
        Me.Box166.Left = 0.04166668!
        Me.Box166.Name = "Box166"
        Me.Box166.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box166.Tag = ""
        Me.Box166.Top = 0.9583333!
        Me.Box166.Width = 7.416667!
        '
        'Box167
        '
        Me.Box167.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box167.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box167.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box167.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Box167.Height = 1.041667!
        Me.Box167.Left = 0.04166668!
        Me.Box167.Name = "Box167"
        Me.Box167.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box167.Tag = ""
        Me.Box167.Top = 2.208333!
        Me.Box167.Width = 7.416667!
        '
        'Label169
        '
        Me.Label169.Height = 0.1666667!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 0.08333334!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label169.Tag = ""
        Me.Label169.Text = "Parent Signature:"
        Me.Label169.Top = 1.625!
        Me.Label169.Width = 1.0!
        '
        'Label170
        '
        Me.Label170.Height = 0.1666667!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 0.08333334!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label170.Tag = ""
        Me.Label170.Text = "Provider Signature:"
        Me.Label170.Top = 1.916667!
        Me.Label170.Width = 1.0!
        '
        'Line172
        '
        Me.Line172.Height = 0.0!
        Me.Line172.Left = 1.083333!
        Me.Line172.LineWeight = 0.0!
        Me.Line172.Name = "Line172"
        Me.Line172.Tag = ""
        Me.Line172.Top = 2.041667!
        Me.Line172.Width = 3.458334!
        Me.Line172.X1 = 1.083333!
        Me.Line172.X2 = 4.541667!
        Me.Line172.Y1 = 2.041667!
        Me.Line172.Y2 = 2.041667!
        '
        'Line173
        '
        Me.Line173.Height = 0.0!
        Me.Line173.Left = 1.083333!
        Me.Line173.LineWeight = 0.0!
        Me.Line173.Name = "Line173"
        Me.Line173.Tag = ""
        Me.Line173.Top = 1.75!
        Me.Line173.Width = 3.458334!
        Me.Line173.X1 = 1.083333!
        Me.Line173.X2 = 4.541667!
        Me.Line173.Y1 = 1.75!
        Me.Line173.Y2 = 1.75!
        '
        'Label174
        '
        Me.Label174.Height = 0.1666667!
        Me.Label174.HyperLink = Nothing
        Me.Label174.Left = 4.875!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label174.Tag = ""
        Me.Label174.Text = "Date:"
        Me.Label174.Top = 1.625!
        Me.Label174.Width = 0.3333333!
        '
        'Label175
        '
        Me.Label175.Height = 0.1666667!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 4.875!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label175.Tag = ""
        Me.Label175.Text = "Date:"
        Me.Label175.Top = 1.916667!
        Me.Label175.Width = 0.3333333!
        '
        'Line176
        '
        Me.Line176.Height = 0.0!
        Me.Line176.Left = 5.25!
        Me.Line176.LineWeight = 0.0!
        Me.Line176.Name = "Line176"
        Me.Line176.Tag = ""
        Me.Line176.Top = 1.75!
        Me.Line176.Width = 2.083333!
        Me.Line176.X1 = 5.25!
        Me.Line176.X2 = 7.333333!
        Me.Line176.Y1 = 1.75!
        Me.Line176.Y2 = 1.75!
        '
        'Line177
        '
        Me.Line177.Height = 0.0!
        Me.Line177.Left = 5.25!
        Me.Line177.LineWeight = 0.0!
        Me.Line177.Name = "Line177"
        Me.Line177.Tag = ""
        Me.Line177.Top = 2.041667!
        Me.Line177.Width = 2.083333!
        Me.Line177.X1 = 5.25!
        Me.Line177.X2 = 7.333333!
        Me.Line177.Y1 = 2.041667!
        Me.Line177.Y2 = 2.041667!
        '
        'Label178
        '
        Me.Label178.Height = 0.1458333!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 0.08819444!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label178.Tag = ""
        Me.Label178.Text = "OFFICE USE ONLY"
        Me.Label178.Top = 2.25!
        Me.Label178.Width = 7.333333!
        '
        'Label179
        '
        Me.Label179.Height = 0.1666667!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 0.08333334!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label179.Tag = ""
        Me.Label179.Text = "The above Payment Request is correct and approved for payment."
        Me.Label179.Top = 2.416667!
        Me.Label179.Width = 3.25!
        '
        'Label180
        '
        Me.Label180.Height = 0.1666667!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 3.5!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label180.Tag = ""
        Me.Label180.Text = "P.O. #"
        Me.Label180.Top = 2.416667!
        Me.Label180.Width = 0.4166667!
        '
        'Label181
        '
        Me.Label181.Height = 0.1666667!
        Me.Label181.HyperLink = Nothing
        Me.Label181.Left = 5.333333!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label181.Tag = ""
        Me.Label181.Text = "Voucher #"
        Me.Label181.Top = 2.416667!
        Me.Label181.Width = 0.5833333!
        '
        'Line182
        '
        Me.Line182.Height = 0.0!
        Me.Line182.Left = 3.916667!
        Me.Line182.LineWeight = 0.0!
        Me.Line182.Name = "Line182"
        Me.Line182.Tag = ""
        Me.Line182.Top = 2.541667!
        Me.Line182.Width = 1.416666!
        Me.Line182.X1 = 3.916667!
        Me.Line182.X2 = 5.333333!
        Me.Line182.Y1 = 2.541667!
        Me.Line182.Y2 = 2.541667!
        '
        'Line183
        '
        Me.Line183.Height = 0.0!
        Me.Line183.Left = 5.916667!
        Me.Line183.LineWeight = 0.0!
        Me.Line183.Name = "Line183"
        Me.Line183.Tag = ""
        Me.Line183.Top = 2.541667!
        Me.Line183.Width = 1.416666!
        Me.Line183.X1 = 5.916667!
        Me.Line183.X2 = 7.333333!
        Me.Line183.Y1 = 2.541667!
        Me.Line183.Y2 = 2.541667!
        '
        'Label184
        '
        Me.Label184.Height = 0.1666667!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 0.08333334!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label184.Tag = ""
        Me.Label184.Text = "Date:"
        Me.Label184.Top = 2.625!
        Me.Label184.Width = 0.3333333!
        '
        'Line185
        '
        Me.Line185.Height = 0.0!
        Me.Line185.Left = 0.4166667!
        Me.Line185.LineWeight = 0.0!
        Me.Line185.Name = "Line185"
        Me.Line185.Tag = ""
        Me.Line185.Top = 2.75!
        Me.Line185.Width = 1.416666!
        Me.Line185.X1 = 0.4166667!
        Me.Line185.X2 = 1.833333!
        Me.Line185.Y1 = 2.75!
        Me.Line185.Y2 = 2.75!
        '
        'Label186
        '
        Me.Label186.Height = 0.1666667!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 1.875!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label186.Tag = ""
        Me.Label186.Text = "Verified By:"
        Me.Label186.Top = 2.625!
        Me.Label186.Width = 0.625!
        '
        'Line187
        '
        Me.Line187.Height = 0.0!
        Me.Line187.Left = 2.5!
        Me.Line187.LineWeight = 0.0!
        Me.Line187.Name = "Line187"
        Me.Line187.Tag = ""
        Me.Line187.Top = 2.75!
        Me.Line187.Width = 4.833333!
        Me.Line187.X1 = 2.5!
        Me.Line187.X2 = 7.333333!
        Me.Line187.Y1 = 2.75!
        Me.Line187.Y2 = 2.75!
        '
        'Label190
        '
        Me.Label190.Height = 0.1666667!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 0.3333333!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label190.Tag = ""
        Me.Label190.Text = "Invoice returned for correction on:"
        Me.Label190.Top = 2.833333!
        Me.Label190.Width = 1.75!
        '
        'Line191
        '
        Me.Line191.Height = 0.0!
        Me.Line191.Left = 2.083333!
        Me.Line191.LineWeight = 0.0!
        Me.Line191.Name = "Line191"
        Me.Line191.Tag = ""
        Me.Line191.Top = 2.958333!
        Me.Line191.Width = 1.416667!
        Me.Line191.X1 = 2.083333!
        Me.Line191.X2 = 3.5!
        Me.Line191.Y1 = 2.958333!
        Me.Line191.Y2 = 2.958333!
        '
        'Label192
        '
        Me.Label192.Height = 0.1666667!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 3.541667!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label192.Tag = ""
        Me.Label192.Text = "By:"
        Me.Label192.Top = 2.833333!
        Me.Label192.Width = 0.25!
        '
        'Line193
        '
        Me.Line193.Height = 0.0!
        Me.Line193.Left = 3.791667!
        Me.Line193.LineWeight = 0.0!
        Me.Line193.Name = "Line193"
        Me.Line193.Tag = ""
        Me.Line193.Top = 2.958333!
        Me.Line193.Width = 3.541666!
        Me.Line193.X1 = 3.791667!
        Me.Line193.X2 = 7.333333!
        Me.Line193.Y1 = 2.958333!
        Me.Line193.Y2 = 2.958333!
        '
        'Label194
        '
        Me.Label194.Height = 0.1666667!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 0.08333334!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label194.Tag = ""
        Me.Label194.Text = "Reason:"
        Me.Label194.Top = 3.041667!
        Me.Label194.Width = 0.4583333!
        '
        'Line195
        '
        Me.Line195.Height = 0.0!
        Me.Line195.Left = 0.5416667!
        Me.Line195.LineWeight = 0.0!
        Me.Line195.Name = "Line195"
        Me.Line195.Tag = ""
        Me.Line195.Top = 3.166667!
        Me.Line195.Width = 6.791667!
        Me.Line195.X1 = 0.5416667!
        Me.Line195.X2 = 7.333333!
        Me.Line195.Y1 = 3.166667!
        Me.Line195.Y2 = 3.166667!
        '
        'Text313
        '
        Me.Text313.DataField = "ProviderAPID"
        Me.Text313.Height = 0.1666667!
        Me.Text313.Left = 0.8333333!
        Me.Text313.Name = "Text313"
        Me.Text313.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Text313.Tag = ""
        Me.Text313.Text = "ProviderAPID"
        Me.Text313.Top = 3.291667!
        Me.Text313.Width = 1.625!
        '
        'Label314
        '
        Me.Label314.Height = 0.1666667!
        Me.Label314.HyperLink = Nothing
        Me.Label314.Left = 0.04166668!
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label314.Tag = ""
        Me.Label314.Text = "Provider APID:"
        Me.Label314.Top = 3.291667!
        Me.Label314.Width = 0.7916667!
        '
        'Text315
        '
        Me.Text315.DataField = "SchoolID"
        Me.Text315.Height = 0.1666667!
        Me.Text315.Left = 5.833333!
        Me.Text315.Name = "Text315"
        Me.Text315.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Text315.Tag = ""
        Me.Text315.Text = "SchoolID"
        Me.Text315.Top = 3.291667!
        Me.Text315.Width = 1.625!
        '
        'Label316
        '
        Me.Label316.Height = 0.1666667!
        Me.Label316.HyperLink = Nothing
        Me.Label316.Left = 5.25!
        Me.Label316.Name = "Label316"
        Me.Label316.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label316.Tag = ""
        Me.Label316.Text = "School ID:"
        Me.Label316.Top = 3.291667!
        Me.Label316.Width = 0.5833333!
        '
        'chkReturned
        '
        Me.chkReturned.Height = 0.1979167!
        Me.chkReturned.Left = 0.08799982!
        Me.chkReturned.Name = "chkReturned"
        Me.chkReturned.Style = ""
        Me.chkReturned.Text = ""
        Me.chkReturned.Top = 2.802!
        Me.chkReturned.Width = 0.2083335!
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
        'ChildLastNameHeader
        '
        Me.ChildLastNameHeader.DataField = "ChildLastName"
        Me.ChildLastNameHeader.Height = 0.0!
        Me.ChildLastNameHeader.Name = "ChildLastNameHeader"
        '
        'ChildLastNameFooter
        '
        Me.ChildLastNameFooter.Height = 0.0!
        Me.ChildLastNameFooter.Name = "ChildLastNameFooter"
        '
        'ChildFirstNameHeader
        '
        Me.ChildFirstNameHeader.DataField = "ChildFirstName"
        Me.ChildFirstNameHeader.Height = 0.0!
        Me.ChildFirstNameHeader.Name = "ChildFirstNameHeader"
        '
        'ChildFirstNameFooter
        '
        Me.ChildFirstNameFooter.Height = 0.0!
        Me.ChildFirstNameFooter.Name = "ChildFirstNameFooter"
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
        'ProviderPaymentRequestReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReports2" &
    "000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProviderPaymentRequest]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.3!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.StartDateHeader)
        Me.Sections.Add(Me.ReportMonthYearHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportMonthYearFooter)
        Me.Sections.Add(Me.StartDateFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeek1Dates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text273, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text258, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text267, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text247, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text317, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label290, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label292, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label298, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label268, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label269, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSeverelyHandicapped, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text315, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label316, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReturned, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
