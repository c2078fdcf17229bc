' Declares the control fields of a section report class that inherits
' GrapeCity.ActiveReports.SectionReport. The fields hold Label, Line, TextBox, CheckBox and
' ReportInfo objects from the SectionReportModel namespace. Every field is Private and WithEvents,
' so a method of this class can handle a control's events through a Handles clause. Each field
' holds Nothing until an object is assigned to it, so code that reads a control's properties must
' run only after the control objects have been created and stored here.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport
    ''' <summary>
    ''' Assigning a new object to a WithEvents field detaches any Handles-clause handlers from the
    ''' old object and attaches them to the new one, so replacing a control instance keeps its event
    ''' wiring.
    ''' </summary>
    Private WithEvents Label359 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label360 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label361 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label362 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label363 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line367 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Six text boxes share the suffix 2. The same six base names recur with suffix 3 further down,
    ''' and a change made to one set does not carry over to the other unless it is repeated there.
    ''' </summary>
    Private WithEvents txtChildName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRate2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateUnits2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateTotal2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateType2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label389 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label391 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label393 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label395 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label396 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line397 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line398 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line399 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line400 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line401 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label402 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label403 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label404 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label405 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label406 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line410 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' This group with suffix 3 mirrors the six names declared with suffix 2. The two groups are
    ''' separate objects, so setting a value in one leaves the other unchanged.
    ''' </summary>
    Private WithEvents txtChildName3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRate3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateUnits3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateTotal3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderName3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateType3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label432 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label434 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label436 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label438 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Twelve CheckBox fields, numbered 25 through 36, are declared in one unbroken run. Each is
    ''' its own control, so its checked state is set independently of the others.
    ''' </summary>
    Private WithEvents CheckBox25 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox26 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox27 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox28 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox29 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox30 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox31 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox32 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox33 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox34 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox35 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox36 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' ReportInfo is the ActiveReports control that renders report-level values, such as the page
    ''' number or the run date, from its FormatString rather than from bound data.
    ''' </summary>
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Text335 is declared as a TextBox even though its prefix differs from the txt prefix used
    ''' elsewhere, so a field's prefix alone does not tell its control type.
    ''' </summary>
    Private WithEvents Text335 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrimaryParentCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line fields are drawn shapes that carry no text or data value, only their endpoints and
    ''' style.
    ''' </summary>
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Declaration order among these fields does not set where or in what order controls are drawn.
    ''' That comes from each control's own position properties and the section holding it.
    ''' </summary>
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
