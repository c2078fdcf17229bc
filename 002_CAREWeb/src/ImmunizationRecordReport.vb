' Defines part of an ActiveReports section report for an immunization record form, built from
' check boxes, labels, text boxes and lines held as fields. Every control is declared WithEvents,
' so any part of this partial class can attach handlers to it with a Handles clause. When the
' report raises DataInitialize, before any records are read, the handler registers seven named
' fields in the report's Fields collection. Those names are the contract between the report and
' whatever supplies its values, so any code or control that refers to them must spell them exactly
' as added here, including the _formatted suffixes.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Partial Public Class ImmunizationRecordReport
    Inherits SectionReport

    ''' <summary>
    ''' The check boxes are not declared in numeric order (CheckBox58 comes before CheckBox51, and
    ''' CheckBox52 after CheckBox54), so find a control by its exact name rather than by its
    ''' position in this list.
    ''' </summary>
    Private WithEvents CheckBox39 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox40 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox41 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox42 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox43 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox44 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox45 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox46 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox47 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox48 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox49 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox58 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox51 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox50 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox53 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox54 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox52 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox55 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox56 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox57 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The name matches the StudentName field added below, but a matching name does not bind the
    ''' two; a report control shows a field's value only through its DataField property.
    ''' </summary>
    Private WithEvents txtStudentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text245 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text260 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As System.Web.UI.WebControls.TextBox
    Private WithEvents TextBox9 As System.Web.UI.WebControls.TextBox
    Private WithEvents TextBox10 As System.Web.UI.WebControls.TextBox
    Private WithEvents TextBox11 As System.Web.UI.WebControls.TextBox
    Private WithEvents TextBox12 As System.Web.UI.WebControls.TextBox
    Private WithEvents TextBox13 As System.Web.UI.WebControls.TextBox
    Private WithEvents TextBox14 As System.Web.UI.WebControls.TextBox
    Private WithEvents TextBox15 As System.Web.UI.WebControls.TextBox
    Private WithEvents TextBox16 As System.Web.UI.WebControls.TextBox
    Private WithEvents TextBox17 As System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Unlike TextBox1 and TextBox9 to TextBox17 above, these five are ActiveReports report-model
    ''' text boxes, the same kind as txtStudentName, Text245 and Text260.
    ''' </summary>
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Handles Me.DataInitialize makes the report subscribe to its own event, so no caller has to
    ''' wire this up. ActiveReports raises DataInitialize before it fetches data, which is the point
    ''' at which fields can still be added for the engine to carry through each record.
    ''' </summary>
    Private Sub ImmunizationRecordReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Each Add gives a field only a name, with no type or default value, so a field holds
        ' whatever value is later assigned to it. Consumers look fields up by name, so the order
        ' of these calls does not matter to them.
        Fields.Add("StudentName")
        Fields.Add("ParentName")
        Fields.Add("PrimaryHomePhone_formatted")
        Fields.Add("ZipCode_formatted")
        Fields.Add("Gender")
        ' Ethnicity is kept as two separate fields rather than one true/false value. Nothing here
        ' ties the two together or requires that exactly one of them be set, so any code that
        ' relies on that must enforce it where the values are assigned.
        Fields.Add("IsHispanic")
        Fields.Add("IsNotHispanic")
    End Sub

End Class
