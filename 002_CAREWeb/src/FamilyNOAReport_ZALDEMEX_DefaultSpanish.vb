' Declares the controls of an ActiveReports section report as private fields: labels, text boxes,
' check boxes, lines, a subreport, and group header and footer sections. The Imports line lets
' these control types be named without the SectionReportModel namespace. Because the class is
' Partial, every declaration of the class shares these fields, and each field stays Nothing until
' a control is assigned to it.
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZALDEMEX_DefaultSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Every control field is WithEvents, so any handler in this class with a Handles clause naming
    ''' a field is attached to whatever control that field holds. Assigning a new control to a field
    ''' moves those handlers to it, and assigning Nothing detaches them. Renaming or removing a
    ''' field breaks every Handles clause that names it at compile time.
    ''' </summary>
    Private WithEvents Label53 As Label
    ''' <summary>
    ''' The summary above is an XML doc comment, so tooling attaches it only to Label53, even though
    ''' its text covers every field.
    ''' </summary>
    Private WithEvents Label54 As Label
    Private WithEvents Label56 As Label
    Private WithEvents Label57 As Label
    Private WithEvents Label58 As Label
    Private WithEvents Label59 As Label
    Private WithEvents Label60 As Label
    Private WithEvents TextBox22 As TextBox
    Private WithEvents TextBox23 As TextBox
    Private WithEvents TextBox24 As TextBox
    Private WithEvents TextBox25 As TextBox
    ''' <summary>
    ''' The phone and its extension are separate TextBox fields, so each can be set or positioned on
    ''' its own.
    ''' </summary>
    Private WithEvents txtAgencyPhone As TextBox
    Private WithEvents Label61 As Label
    Private WithEvents Label62 As Label
    Private WithEvents Label63 As Label
    Private WithEvents Label64 As Label
    Private WithEvents Label65 As Label
    Private WithEvents Label66 As Label
    Private WithEvents Label67 As Label
    Private WithEvents Label68 As Label
    ''' <summary>
    ''' Group sections are controls too, and each gets its own WithEvents field just like the
    ''' labels.
    ''' </summary>
    Private WithEvents GroupHeader3 As GroupHeader
    Private WithEvents Label69 As Label
    Private WithEvents Label70 As Label
    Private WithEvents Label72 As Label
    Private WithEvents GroupFooter1 As GroupFooter
    ''' <summary>
    ''' Header and Footer are typed as GroupHeader and GroupFooter, so they are group sections and
    ''' not page sections, whatever their names suggest.
    ''' </summary>
    Private WithEvents Header As GroupHeader
    Private WithEvents Footer As GroupFooter
    Private WithEvents GroupHeader2 As GroupHeader
    Private WithEvents GroupFooter3 As GroupFooter
    Private WithEvents TextBox17 As TextBox
    Private WithEvents TextBox27 As TextBox
    Private WithEvents Label73 As Label
    ''' <summary>
    ''' The part-time and full-time fees each pair a TextBox with a Label, but lblFamilyFee has no
    ''' matching TextBox field here.
    ''' </summary>
    Private WithEvents txtPTFee As TextBox
    Private WithEvents txtFTFee As TextBox
    Private WithEvents lblFamilyFee As Label
    Private WithEvents lblPTFee As Label
    Private WithEvents lblFTFee As Label
    Private WithEvents GroupHeader5 As GroupHeader
    Private WithEvents GroupFooter5 As GroupFooter
    Private WithEvents GroupHeader6 As GroupHeader
    Private WithEvents GroupFooter6 As GroupFooter
    Private WithEvents Label35 As Label
    Private WithEvents TextBox19 As TextBox
    Private WithEvents TextBox20 As TextBox
    Private WithEvents Label38 As Label
    Private WithEvents Line11 As Line
    Private WithEvents Label30 As Label
    Private WithEvents CheckBox9 As CheckBox
    Private WithEvents CheckBox10 As CheckBox
    Private WithEvents CheckBox12 As CheckBox
    Private WithEvents CheckBox14 As CheckBox
    Private WithEvents CheckBox15 As CheckBox
    Private WithEvents CheckBox16 As CheckBox
    Private WithEvents CheckBox11 As CheckBox
    Private WithEvents CheckBox13 As CheckBox
    Private WithEvents CheckBox17 As CheckBox
    Private WithEvents CheckBox18 As CheckBox
    Private WithEvents CheckBox19 As CheckBox
    Private WithEvents Line14 As Line
    Private WithEvents Label33 As Label
    Private WithEvents Label34 As Label
    Private WithEvents Line18 As Line
    ''' <summary>
    ''' FamilyNOAID holds a TextBox control, not an identifier value.
    ''' </summary>
    Private WithEvents FamilyNOAID As TextBox
    Private WithEvents Line10 As Line
    ''' <summary>
    ''' A SubReport control renders the separate report object assigned to its Report property.
    ''' </summary>
    Private WithEvents SubReport1 As SubReport
    Private WithEvents txtNOAText As TextBox
    Private WithEvents Line15 As Line
    Private WithEvents Line23 As Line
    Private WithEvents Line24 As Line
    Private WithEvents Line25 As Line
    Private WithEvents txtAgencyPhoneExt As TextBox
    Private WithEvents Label334 As Label
End Class
