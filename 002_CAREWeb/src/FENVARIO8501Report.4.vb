' Declares the layout elements of an ActiveReports section report: shapes, labels, lines, text
' boxes and group header and footer sections, each held in its own private field. Every field is
' declared WithEvents. As a result, any handler in the class that names a field in a Handles
' clause is attached when that field is assigned, and detached when the field is reassigned or set
' to Nothing. Each field starts as Nothing, and nothing here creates, sizes or places a control.
' Code that reads a field before it is assigned therefore gets a null reference.
Partial Public Class FENVARIO8501Report
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Shape fields draw outlined or filled areas such as rectangles and ellipses. They carry no
    ''' text or data, so changing them affects only how the page looks, not what it reports.
    ''' </summary>
    Private WithEvents Shape18 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape20 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape21 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape25 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape22 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape23 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape24 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' Label fields print fixed text taken from their Text property. Unlike the TextBox fields
    ''' further down, they do not read values from the report's data source.
    ''' </summary>
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line fields draw single straight rules between two points. Where a line sits on the page
    ''' comes from its own coordinates, not from its position in this list of declarations.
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
    ''' These four fields are report sections, not printable controls. The engine prints a
    ''' GroupHeader before a group of records and a GroupFooter after it, and starts a new group
    ''' when the header's grouping value changes. The field names alone do not show which header is
    ''' paired with which footer.
    ''' </summary>
    Private WithEvents Section10Header As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Section9Footer As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Section11Header As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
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
    ''' A TextBox, unlike a Label, can be bound to a data field. Through its summary settings it can
    ''' also print a running total or a per-group total. A text box placed in a GroupFooter is
    ''' printed once per group, after that group's detail rows.
    ''' </summary>
    Private WithEvents txtCertFlag_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape56 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtCert_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSection_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox8 down to TextBox3 are declared in descending order. Declaration order does not
    ''' affect printing or layering, which depends on the order in which controls are added to their
    ''' section.
    ''' </summary>
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFiscalCertTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
