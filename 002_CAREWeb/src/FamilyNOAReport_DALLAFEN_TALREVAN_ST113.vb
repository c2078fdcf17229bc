' Declares the report as a class derived from GrapeCity.ActiveReports.SectionReport, with one
' private WithEvents field for each line, label, text box and check box control, plus one group
' footer section. No field is assigned here, so each holds Nothing until an instance is assigned
' to it. Code that reads a member through a field before then gets a NullReferenceException.
' Because the fields are private, only code inside this class can reach the controls, either
' directly or through Handles clauses on their events.
#Region "Imports statements"

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing
Imports System.Runtime.CompilerServices

#End Region

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Control Declarations"

    ''' <summary>
    ''' Each control is a Private WithEvents field, so a method in this class can attach to its
    ''' events with a Handles clause. Assigning a new instance to one of these fields moves those
    ''' handlers to the new object and detaches them from the old one.
    ''' </summary>
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Label8 through Line17 alternate between Label and Line fields. The numeric suffixes skip
    ''' values, such as 17 to 21 and then to 43, and nothing here uses the numbers, so a gap carries
    ''' no meaning by itself.
    ''' </summary>
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line53 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' txtEffectiveDate and the other TextBox fields differ from the Label fields in type only.
    ''' Changing a field's declared type changes which members code can reach through it.
    ''' </summary>
    Private WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A WithEvents field is referred to only by its identifier, so renaming any of these fields
    ''' breaks every Handles clause and statement that names it. The Label numbers are not declared
    ''' in order (Label264 appears further down), so search for a field by its name rather than by a
    ''' numeric range.
    ''' </summary>
    Private WithEvents Label244 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label275 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label279 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label281 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label283 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label287 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label291 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label293 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label294 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label296 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label297 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line278 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line298 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Unlike the numbered controls, these eight text boxes have descriptive names. Because a name
    ''' can mislead, confirm what a field shows by where code assigns its content, not by the name
    ''' alone.
    ''' </summary>
    Private WithEvents txtNoInformationDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCounty As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOverAgeLimitChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOverAgeLimitChildAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtForwardedDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtForwardedAgency As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOtherDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label302 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label304 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label305 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label306 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line326 to Line331 are six Line fields. A Line control draws a segment between two points
    ''' and holds no text, so it has no value to set or bind.
    ''' </summary>
    Private WithEvents Line326 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line327 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line328 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line329 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line330 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line331 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label264 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line265 to Line272 form a block of eight Line fields. Like the other Line fields, each is
    ''' reached only through its own name, so removing one also means removing every reference to
    ''' it.
    ''' </summary>
    Private WithEvents Line265 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line266 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line267 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line268 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line269 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line270 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line271 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line272 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Text281 and Label281 share a number but are separate fields of different types. The number
    ''' alone does not identify a control.
    ''' </summary>
    Private WithEvents Text281 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text282 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text283 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txtNOAText is declared as a TextBox, like the numbered Text fields above it, so the same
    ''' members apply to it. It is the last text field before the check boxes.
    ''' </summary>
    Private WithEvents txtNOAText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The nine CheckBox fields are declared in the order 10, 12, 16, 17, 18, 15, 14, 13, 19, so
    ''' declaration order does not follow the numbers. A CheckBox exposes a Checked state, and
    ''' setting it through a field that is still Nothing throws.
    ''' </summary>
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' GroupFooter2 is a section, not a control. It is declared WithEvents like the controls, so
    ''' its section events can be handled here the same way.
    ''' </summary>
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
#End Region

End Class
