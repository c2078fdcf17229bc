' Declares the controls of an ActiveReports section report as fields of a partial class that
' inherits SectionReport: labels, lines, shapes, text boxes and one barcode. Because the fields
' are Friend, code anywhere in the same assembly can read or set every control. Because they are
' WithEvents, any part of this partial class can handle their events with Handles clauses. The two
' untyped fields at the end are the only state declared here that is not a control.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_TALREVAN_Bridge
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Every control field starts as Nothing, so touching a member such as Text before an instance
    ''' is assigned throws NullReferenceException. Assigning a new instance to a WithEvents field
    ''' detaches Handles-clause handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line and Shape are separate SectionReportModel types with no Text member. Code that walks
    ''' these fields generically has to test each control's concrete type before treating it as a
    ''' Label or TextBox.
    ''' </summary>
    Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' rMaxWeeklyHours and vMaxWeeklyHours are referenced by name, unlike the numbered controls.
    ''' Renaming either breaks every piece of code that sets them. Because the class is marked
    ''' DesignerGenerated, a rename must also be made in the designer layout, not only here.
    ''' </summary>
    Friend WithEvents rMaxWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line37 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' vMaxWeeklyHours has the same TextBox type as rMaxWeeklyHours. Which of the two shows a value
    ''' depends only on which field the calling code writes.
    ''' </summary>
    Friend WithEvents vMaxWeeklyHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label474 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TextBox1, TextBox2 and TextBox3 differ only by number. Code that sets them must use the
    ''' exact field, because swapping two of them changes which area of the page shows the value
    ''' without any compile error.
    ''' </summary>
    Friend WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Shape7 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Shape6 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txtBarcode is a Barcode control, not a TextBox, so members that exist only on TextBox are
    ''' not available on it.
    ''' </summary>
    Friend WithEvents txtBarcode As GrapeCity.ActiveReports.SectionReportModel.Barcode
    ''' <summary>
    ''' txtDiv2, txtProgramDisplayCode and txtTimeSheetID are TextBox fields, so unlike txtBarcode
    ''' they expose TextBox-only members. The txt prefix alone does not tell the two control types
    ''' apart.
    ''' </summary>
    Friend WithEvents txtDiv2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramDisplayCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTimeSheetID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label543 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label547 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' With no As clause these two fields are typed Object, which compiles only with Option Strict
    ''' Off. Both start as Nothing, and every operation on them is late bound and resolved at run
    ''' time.
    ''' </summary>
    Private vWeeklyHrs, rWeeklyHrs

End Class
