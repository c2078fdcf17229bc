' Defines a GrapeCity ActiveReports section report as a partial class. It declares the report's
' layout controls as private WithEvents fields: lines, labels, text boxes, check boxes and a group
' footer. Its one method handles the report's DataInitialize event and registers four extra named
' fields in the report's Fields collection. DataInitialize is raised before the report begins
' reading records, so those names exist before any row is processed, and controls or event code
' can refer to them by name during rendering.
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These fields use WithEvents so that handlers in this class can attach to their events with
    ''' Handles clauses. Because they are Private, only code inside this class can reach them.
    ''' </summary>
    Private WithEvents Line269 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line270 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line271 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line272 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text281 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text282 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text283 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtNOAText2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The check boxes are declared out of numeric order, for example 27 down to 24 and then 32
    ''' onward. Field declaration order has no effect on where a control appears, which depends on
    ''' how the control is placed in its section.
    ''' </summary>
    Private WithEvents CheckBox27 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox26 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox25 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox24 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox32 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox33 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox34 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox20 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox22 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox23 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox35 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox36 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox37 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox28 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox29 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox30 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox31 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox38 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox39 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox40 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox41 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' TextBox1 through TextBox9 and the numbered Label and Line fields follow the same WithEvents
    ''' pattern. Renaming any of them means updating every Handles clause or other reference that
    ''' uses the old name.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This is the only section-level field in the list. ActiveReports prints a group footer after
    ''' the last record of each group, so controls placed in it appear once per group rather than
    ''' once per row.
    ''' </summary>
    Private WithEvents GroupCounterFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' Handles Me.DataInitialize ties this method to the report's own event, which is raised before
    ''' the data source is read. Adding the fields here means every later event in the run sees the
    ''' same set of names.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST115_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Each Add creates an unbound field with this name and no value. A value has to be
        ' assigned to the field before a control whose DataField matches it can show anything.
        Fields.Add("CityStateZip")
        Fields.Add("LocalLegalAidCityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        ' Names must match DataField strings exactly. A control whose DataField spells one of
        ' these four names differently will not bind to the field added here.
        Fields.Add("AgencyCityStateZipFormatted")
    End Sub

End Class
