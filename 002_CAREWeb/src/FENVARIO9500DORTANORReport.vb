' Declares the controls of a GrapeCity ActiveReports section report: lines, shapes, labels, text
' boxes, one ReportInfo box, two group headers and one group footer. Each control is a Friend
' WithEvents field, so code in the same assembly can reach it and handle its events with Handles
' clauses. The fields are only declared here. Nothing in this declaration creates them, so each
' stays Nothing until it is assigned. One private field, Certified, is typed as Object, so any
' test against it is late-bound.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FENVARIO9500DORTANORReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Line controls draw a straight rule between their X1/Y1 and X2/Y2 points. Because each field
    ''' is WithEvents, assigning a different control to it moves any Handles-clause handlers from
    ''' the old control to the new one.
    ''' </summary>
    Friend WithEvents Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line36 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Unlike a Label, a TextBox can take its value from a record field through its DataField
    ''' property. The TextBox fields are therefore the controls that can show data values.
    ''' </summary>
    Friend WithEvents TextBox160 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line43 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line57 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line50 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' A GroupHeader starts a new group when the value of its DataField changes between consecutive
    ''' records. Records must arrive sorted on that field, or the same value can open several
    ''' groups.
    ''' </summary>
    Friend WithEvents NonCertifiedDaysOfEnrollmentHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Line66 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Label controls show only the text set on the control. They do not bind to record fields.
    ''' </summary>
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line69 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Shape controls draw a rectangle, a rounded rectangle or an ellipse, depending on their Style
    ''' property. They hold no text of their own.
    ''' </summary>
    Friend WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line70 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line71 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox163 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox164 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox165 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' ReportInfo prints report-level values, such as the page number, the page count or the run
    ''' time, as chosen by its FormatString. It does not print record data, so it shows the same
    ''' kind of value on every page it appears on.
    ''' </summary>
    Friend WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Friend WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This header and the footer declared next share the MentalHealthCare name. A group footer
    ''' prints after the last record of its group, so it is the section where values summed over
    ''' that group can appear.
    ''' </summary>
    Friend WithEvents MentalHealthCareHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' In a SectionReport a group footer belongs to the group header that precedes it in the
    ''' section order. Moving one without the other changes which records it closes.
    ''' </summary>
    Friend WithEvents MentalHealthCareFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents Shape8 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Shape5 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Shape6 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Shape7 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents TextBox47 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

#Region " Variables To Hold The Value "

    ''' <summary>
    ''' Certified is a single Object and starts as Nothing. Until it is assigned, any late-bound
    ''' test against it works on Nothing, not on a value from the data.
    ''' </summary>
    Private Certified As Object

#End Region
End Class
