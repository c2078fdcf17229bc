' Declares the sections and controls of an ActiveReports section-based report: a report header and
' footer, a group header and footer, and the text boxes, check boxes, lines and labels placed in
' them. Because the class is Partial, any declaration of this same class can refer to these fields
' by name. Each field is typed with its full GrapeCity.ActiveReports.SectionReportModel name, so
' the Imports line only matters for names that code in this file leaves unqualified. The class
' inherits SectionReport, so the report engine prints the sections in the order of the report's
' layout.
Imports GrapeCity.ActiveReports

Partial Public Class CertificateReport_CombinedSchedule_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents on each section and control lets methods of this class subscribe to its events
    ''' with Handles clauses. Assigning a new object to one of these fields moves those handlers to
    ''' the new object, so reassigning a field after setup changes which object raises them.
    ''' </summary>
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    ''' <summary>
    ''' The report footer prints once, after the last group of the whole report. The group footer
    ''' below differs because it repeats for every group.
    ''' </summary>
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' In a SectionReport, a group header and footer print once per group, not once per detail row.
    ''' Controls placed in these sections repeat for each group.
    ''' </summary>
    Private WithEvents ScheduleTypeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleTypeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' None of these fields has an initializer, so each one is Nothing until an instance is
    ''' assigned to it. Reading Text, Value or any other member before that raises a
    ''' NullReferenceException. A TextBox shows a value bound through its DataField or text set in
    ''' code, while a Label shows a fixed caption.
    ''' </summary>
    Private WithEvents txtTotalHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A Line control only draws a rule between its two end points and holds no data. Moving or
    ''' removing one changes the printed layout but no values.
    ''' </summary>
    Private WithEvents Line369 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblRateTypeCodes As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtNoDetail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Each CheckBox holds a single checked or unchecked state in its Checked property. The day,
    ''' needs and meal boxes declared below follow the same pattern, with one Boolean state per box.
    ''' </summary>
    Private WithEvents chkRateBook As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkDinner As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSeverelyHandicapped As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkEvening As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSaturday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkVariable As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' These text boxes print the values for a single detail row. A detail section prints once per
    ''' record, so their contents change with every row, unlike controls in the group sections.
    ''' </summary>
    Private WithEvents txtRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStartTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDailyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFTCoPay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPTCoPay As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtScheduleDetailID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Each day box, including chkWeekend, carries its own independent checked state. These
    ''' declarations do not link the boxes to one another.
    ''' </summary>
    Private WithEvents chkSunday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkMonday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkTuesday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkWednesday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkThursday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkFriday As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkWeekend As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSpecialNeeds As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkExceptionalNeeds As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkBreakfast As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkLunch As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkSnack As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Line319 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The order of declarations in this class has no effect on layout. Where a control prints
    ''' depends on the section it is added to and on its location within that section.
    ''' </summary>
    Private WithEvents txtScheduleType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The numbered labels and lines are referenced by these exact field names. Renaming one means
    ''' renaming every reference to it, including any Handles clause.
    ''' </summary>
    Private WithEvents Label325 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A label's caption is static text. Editing a caption changes only the printed wording and
    ''' leaves every bound value and calculation as it is.
    ''' </summary>
    Private WithEvents Label327 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label305 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label326 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line322 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label352 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label353 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label354 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label328 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label330 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label331 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label333 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label335 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label341 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label342 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label343 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label344 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label345 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label346 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label371 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label373 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label375 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label377 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label379 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label381 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label383 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label385 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label387 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label389 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label337 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label329 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
