' Declares the report class as a GrapeCity ActiveReports SectionReport and holds the fields for
' its text boxes, labels, check boxes and drawn lines. Because of this Imports, unqualified
' TextBox, Label, Line and CheckBox resolve to the SectionReportModel report controls. Each field
' is only a reference; a control takes part in the report only once it is created and added to a
' section.
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Private fields, so only this class, across all of its partial files, can read or set these
    ''' controls. WithEvents lets a method bind to a control with a Handles clause. Assigning a new
    ''' control to a field moves those handlers to the new instance. Renaming or removing a field
    ''' breaks any such clause at compile time.
    ''' </summary>
    Private WithEvents txtEffectiveDate As TextBox
    ''' <summary>
    ''' Field order has no effect on layout; a control's place on the page comes from the section it
    ''' is added to and its location there.
    ''' </summary>
    Private WithEvents TextBox18 As TextBox
    ''' <summary>
    ''' A Line control draws a rule on the page and carries no data.
    ''' </summary>
    Private WithEvents Line53 As Line
    Private WithEvents Label244 As Label
    Private WithEvents Label279 As Label
    Private WithEvents Label281 As Label
    Private WithEvents Label283 As Label
    Private WithEvents Label287 As Label
    Private WithEvents Label296 As Label
    Private WithEvents Label316 As Label
    Private WithEvents Label318 As Label
    Private WithEvents Label321 As Label
    Private WithEvents Label323 As Label
    Private WithEvents Label325 As Label
    Private WithEvents Label327 As Label
    Private WithEvents Label329 As Label
    ''' <summary>
    ''' The numbers in these names do not follow declaration order, so look up each control by its
    ''' exact field name.
    ''' </summary>
    Private WithEvents CheckBox4 As CheckBox
    Private WithEvents CheckBox3 As CheckBox
    Private WithEvents CheckBox6 As CheckBox
    Private WithEvents CheckBox7 As CheckBox
    Private WithEvents CheckBox8 As CheckBox
    Private WithEvents CheckBox16 As CheckBox
    Private WithEvents CheckBox17 As CheckBox
    Private WithEvents CheckBox19 As CheckBox
    Private WithEvents CheckBox18 As CheckBox
    ''' <summary>
    ''' A Label shows fixed text, while a TextBox can show a value set in code or bound from a data
    ''' field.
    ''' </summary>
    Private WithEvents Label24 As Label
    Private WithEvents Label26 As Label
    Private WithEvents Label54 As Label
    Private WithEvents TextBox5 As TextBox
    Private WithEvents TextBox6 As TextBox
    Private WithEvents TextBox7 As TextBox
    Private WithEvents TextBox8 As TextBox
    Private WithEvents Line44 As Line
    Private WithEvents Line45 As Line
    Private WithEvents Text335 As TextBox
    Private WithEvents Label43 As Label
    Private WithEvents Label14 As Label
    Private WithEvents CheckBox5 As CheckBox
    Private WithEvents CheckBox1 As CheckBox
    Private WithEvents CheckBox2 As CheckBox
    Private WithEvents CheckBox9 As CheckBox
    Private WithEvents CheckBox24 As CheckBox
    Private WithEvents TextBox9 As TextBox
    Private WithEvents Label34 As Label
    Private WithEvents Label291 As Label
    Private WithEvents CheckBox25 As CheckBox
    Private WithEvents TextBox4 As TextBox
    Private WithEvents Line8 As Line
    Private WithEvents Line19 As Line
    Private WithEvents txtPrimaryParentCityStateZip As TextBox
    Private WithEvents Label0 As Label
    Private WithEvents Label4 As Label
    Private WithEvents Line3 As Line
    Private WithEvents Line5 As Line
    Private WithEvents Label6 As Label
    Private WithEvents Line1 As Line
    Private WithEvents Line9 As Line
    Private WithEvents Label5 As Label
    Private WithEvents Label16 As Label
    Private WithEvents Label25 As Label
    Private WithEvents Line27 As Line
    Private WithEvents Line29 As Line
    Private WithEvents Line30 As Line
    Private WithEvents Line31 As Line
    Private WithEvents Line32 As Line
    Private WithEvents Line33 As Line
    Private WithEvents Text295 As TextBox
    Private WithEvents txtPrimaryParentName As TextBox
    Private WithEvents txtFamilyID As TextBox
    Private WithEvents txtSpecialist As TextBox
    Private WithEvents txtAgencyPhone As TextBox
    Private WithEvents txtAgencyAddress As TextBox
    ''' <summary>
    ''' Code that reads a property of one of these fields while it is still Nothing throws a
    ''' NullReferenceException.
    ''' </summary>
    Private WithEvents txtAgencyCityStateZip As TextBox
End Class
