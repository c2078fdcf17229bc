' Declares the layout members of an ActiveReports section report: its report, page and group
' sections, plus the labels, check boxes, shape and line placed in them. Because the class derives
' from SectionReport, the reporting engine drives rendering and raises each section's events as it
' lays out pages. Each member is a Friend WithEvents field, so code in the same assembly can reach
' the controls, and any Handles clause in the class can react to their events. Being Partial,
' these declarations merge with the class's other declarations into one type when compiled.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST113
    Inherits GrapeCity.ActiveReports.SectionReport
    ''' <summary>
    ''' Header1, Header2 and GroupHeader1 are three distinct group header sections. In a section
    ''' report, a group header whose DataField is set starts a new group whenever that field's value
    ''' changes from one record to the next.
    ''' </summary>
    Friend WithEvents Header1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Header2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' A group footer renders after the last record of its group. Only two footers are declared
    ''' against three headers, so not every header here has a footer field of its own.
    ''' </summary>
    Friend WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' The report header renders once before any data and the report footer once after all of it.
    ''' Page headers and footers, by contrast, repeat on every page.
    ''' </summary>
    Friend WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' Page-level sections repeat on each rendered page. Any page-dependent text shown in them has
    ''' to be set while each page is formatted, not once for the whole report.
    ''' </summary>
    Friend WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Friend WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' Label numbers are not in declaration order (Label304 comes before Label31), so a control's
    ''' name says nothing about where it sits on the page or in which section.
    ''' </summary>
    Friend WithEvents Label304 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label305 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label306 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label307 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label308 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label309 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label310 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label311 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label312 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label313 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The three check boxes render a checked or unchecked mark from their Checked value. A value
    ''' set in code before the containing section formats is what appears in the output.
    ''' </summary>
    Friend WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Friend WithEvents CheckBox22 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Friend WithEvents CheckBox23 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Friend WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Box11 is a Shape control; its Style decides whether it draws a rectangle, rounded rectangle
    ''' or ellipse, typically framing other controls placed inside its bounds.
    ''' </summary>
    Friend WithEvents Box11 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line83 draws a straight rule between its two end points within its section.
    ''' </summary>
    Friend WithEvents Line83 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' PageNumber is plain state rather than a report control: it starts at 0, raises no events,
    ''' and as a Private field it is reachable from every part of this partial class but not from
    ''' other types.
    ''' </summary>
    Private PageNumber As Integer

End Class
