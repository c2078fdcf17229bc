' Declares, as private WithEvents fields, the controls of a GrapeCity ActiveReports section
' report: two group header and footer pairs, a run of static labels and lines, several text boxes
' for data and one subreport. Every field starts as Nothing and holds a control only once
' something assigns it, so any code that sets text or reads values must run after that assignment.
' Because the fields are WithEvents, assigning a control also attaches any method in the class
' that names it in a Handles clause. Reassigning the field moves that wiring to the new instance.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class CertificateFamilyAllChildrenReport_Default_Windows
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' In a SectionReport, a GroupHeader and GroupFooter pair bracket the detail rows of one group.
    ''' The header prints once when the group starts and the footer once when it ends. This is the
    ''' first of the two such pairs declared here.
    ''' </summary>
    Private WithEvents ScheduleTypeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleTypeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Unlike a Label, a TextBox can take its text from a bound data field or from code at run
    ''' time.
    ''' </summary>
    Private WithEvents txtScheduleType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The numbered labels from here down are fixed captions whose names carry no meaning, so
    ''' locate each one by its exact name when changing the layout.
    ''' </summary>
    Private WithEvents Label325 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label327 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label305 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label326 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line controls only draw rules between areas of the page and carry no data.
    ''' </summary>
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
    Private WithEvents Line325 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label337 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label329 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line320 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label429 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Because this is a TextBox, it can be bound to a field or set to summarise values across
    ''' rows, which the surrounding labels cannot.
    ''' </summary>
    Private WithEvents txtTotalHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line369 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line324 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Because this is a Label rather than a TextBox, it has no data binding, so any value it shows
    ''' must be set from code.
    ''' </summary>
    Private WithEvents lblRateTypeCodes As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' This is the second header and footer pair. As with the first, the header prints at each
    ''' group break and the footer prints when that group ends.
    ''' </summary>
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label175 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line180 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line182 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label216 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line241 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' A SubReport control renders another SectionReport assigned to its Report property, and it
    ''' shows nothing until that property is set.
    ''' </summary>
    Private WithEvents subText As GrapeCity.ActiveReports.SectionReportModel.SubReport
    ''' <summary>
    ''' Like every field above, this text box and the next one stay Nothing until assigned, so using
    ''' them earlier raises a NullReferenceException.
    ''' </summary>
    Private WithEvents txtProviderTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderPayeeName As GrapeCity.ActiveReports.SectionReportModel.TextBox

End Class
