' Describes one section report as a partial class that inherits
' GrapeCity.ActiveReports.SectionReport. It declares the report's labels, lines, text boxes and
' check boxes as WithEvents fields so that handlers in this class can attach to them with Handles
' clauses. When the report raises DataInitialize, it adds three named fields to its Fields
' collection before any records are read, so controls and later data events can find those fields
' by name.
Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each control is held in a private WithEvents field. Other code in this partial class must
    ''' create the control and add it to a section before it prints, because declaring the field
    ''' does not do that. The numeric suffixes in the names do not set print order. A control's
    ''' position comes from its own location properties.
    ''' </summary>
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line106 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line107 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line111 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line112 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line113 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line114 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line115 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line116 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line117 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line118 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line119 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label120 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label126 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line133 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line134 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line135 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line136 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label138 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label139 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label140 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line142 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' These are the only text boxes apart from Text48. A text box shows a field's value only when
    ''' its DataField property names that field. A matching name on the control and the field is not
    ''' enough.
    ''' </summary>
    Private WithEvents txtHearingAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingAddress2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label314 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The check boxes are not declared in numeric order (CheckBox16 to 18 come before 15, 14 and
    ''' 13). This order has no effect on layout or on event wiring, because each field is referenced
    ''' only by its name.
    ''' </summary>
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label268 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label269 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    ''' <summary>
    ''' Runs on the DataInitialize event, which the report raises once before it fetches the first
    ''' record. Fields added here exist for the whole run. Any code that reads or assigns these
    ''' field values by name, for example in a data-fetch handler, depends on this handler having
    ''' run first.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST113_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        ' Adds a field that the data source itself does not need to supply. Its value stays empty
        ' until code assigns it, so any control bound to it prints blank when nothing sets it.
        Fields.Add("CityStateZip")
        ' The name matches txtLocalLegalAidCityStateZipCode except for the prefix. It binds to
        ' that text box only if that control's DataField is set to this exact string.
        Fields.Add("LocalLegalAidCityStateZipCode")
        ' Like the field above, this name is the key that any code assigning the combined value
        ' must use, and Fields looks it up by that exact string.
        Fields.Add("HearingCityStateZipCode")
    End Sub
End Class
