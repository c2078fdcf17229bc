' Declares, as one part of a partial class derived from the ActiveReports SectionReport, the
' labels, lines, shapes, text boxes and group header and footer sections that make up the report's
' layout. Every field is Private WithEvents, so only parts of this same class can reach it. Any
' method with a Handles clause on one of these fields is hooked to whatever control the field
' holds at that moment. The fields start as Nothing and must be assigned before the report runs,
' or reading a property on one raises a NullReferenceException.
Imports CAREWeb.Models
Imports log4net

Partial Public Class FENVARIO9500AttendanceReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Label controls show fixed or code-set text. Because the field is WithEvents, assigning a
    ''' different Label instance detaches any handlers from the old one and attaches them to the new
    ''' one.
    ''' </summary>
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line controls are only drawn and carry no data, so changes to them affect the look of the
    ''' page and nothing else.
    ''' </summary>
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line35 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line37 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line55 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line60 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line67 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line68 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Shape fields are mixed in with Labels here. The order in which fields are declared has no
    ''' effect on where a control appears, since position comes from each control's own properties.
    ''' </summary>
    Private WithEvents Shape39 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape40 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape42 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape43 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape44 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape45 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape46 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape47 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape48 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' The GroupHeader and GroupFooter fields are sections, not controls. They hold other controls,
    ''' and the report engine repeats them each time the grouping value set on the header changes.
    ''' </summary>
    Private WithEvents Section10Header As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Section9Footer As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Section11Header As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' A footer declared as its own field can be handled on its own, for example through its Format
    ''' event, without touching the other sections.
    ''' </summary>
    Private WithEvents SummaryFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape49 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lblPage1_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPage1_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPage1_3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPage1_4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' TextBox controls, unlike Labels, can bind to a data field through their DataField property
    ''' and can also sum values across a group or the report.
    ''' </summary>
    Private WithEvents txtCertFlag_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape56 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtCert_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSection_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A handler that sets the Text or summary settings of these text boxes works only if the field
    ''' holds the exact instance placed in a section. Assigning a new TextBox to the field does not
    ''' put it on the page.
    ''' </summary>
    Private WithEvents txtFiscalCertTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCurrentPeriodCertTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPriorPeriodCertTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAdjNonCertDaysTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAdjCertDaysTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox84 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox85 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox87 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox128 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox142 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox143 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox144 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Renaming or removing any of these fields breaks every Handles clause and every statement in
    ''' the class that refers to it, because the compiler resolves each one by name.
    ''' </summary>
    Private WithEvents TextBox145 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
