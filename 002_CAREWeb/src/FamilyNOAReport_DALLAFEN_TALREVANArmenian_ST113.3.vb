' Declares the layout controls of an ActiveReports section report: two group header and footer
' pairs, a long run of labels, one text box, one box shape and several lines. Every control is
' held in a Private WithEvents field, so any method with a Handles clause naming a field is wired
' to that control's events. The class inherits SectionReport, so the report engine lays these
' controls out section by section when the report runs. Field order here has no effect on where a
' control prints, which comes from its parent section and its own location.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export.Pdf
Imports System.Drawing.Printing


Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' A group header prints before each group's detail rows and a group footer after them. How
    ''' GroupHeader1 is split into groups depends on the header's grouping settings, not on this
    ''' declaration.
    ''' </summary>
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Labels print fixed text, set in the designer or in code. Unlike a TextBox, a Label has no
    ''' data field to bind, so any text that changes per record must be assigned from code.
    ''' </summary>
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A second header and footer pair. When groups nest, the order of the sections in the report
    ''' decides which group is outer, not the names or the order of these fields.
    ''' </summary>
    Private WithEvents Header2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Footer2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TextBox1 is the only TextBox here, so it is the only control that can take its value from a
    ''' bound data field. It can also have its text set from code.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Box11 is declared as a Shape, so it draws a rectangle or ellipse outline according to its
    ''' style setting, whatever its name suggests.
    ''' </summary>
    Private WithEvents Box11 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label307 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label308 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label309 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label310 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label311 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label312 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label313 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line controls draw a straight rule between two end points. Its thickness and dash style are
    ''' properties of the control, separate from any label near it.
    ''' </summary>
    Private WithEvents Line83 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line92 is another Line. Lines are kept as fields like the labels, so code can move, hide or
    ''' restyle them before the report renders.
    ''' </summary>
    Private WithEvents Line92 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line94 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line95 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line96 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Because each field is WithEvents, assigning a new control to one of these fields moves every
    ''' Handles-bound handler to the new control, and assigning Nothing detaches them. A field
    ''' declared without WithEvents could not appear in a Handles clause.
    ''' </summary>
    Private WithEvents Line97 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
