' Declares the controls of a GrapeCity ActiveReports section report as private fields of
' FamilyNOAReport_ZALDEMEX_Default, which inherits SectionReport and so is laid out and rendered
' by the ActiveReports section engine. Every field is declared WithEvents, so a method in this
' class can attach to a control's events with a Handles clause, and that binding follows whichever
' instance is assigned to the field at the time. The fields only hold references: nothing here
' creates the controls, positions them or fills in values. Each field is Nothing until it is
' assigned, and reading a member through it before then raises a NullReferenceException.
Imports GrapeCity.ActiveReports

Partial Public Class FamilyNOAReport_ZALDEMEX_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The fields are Private, so only code inside this class can reach them. Other code must
    ''' change the report through members this class exposes. A TextBox can show a bound data field
    ''' or text set in code, while a Label shows fixed caption text.
    ''' </summary>
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line fields draw rules in the layout and carry no data. Their numbered names give no hint of
    ''' where they sit on the page.
    ''' </summary>
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line31 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' These fee text boxes and the three labels after them have descriptive names, unlike most
    ''' numbered controls around them. Keep the names unchanged if code refers to them, because a
    ''' Handles clause or reference to a renamed field no longer compiles.
    ''' </summary>
    Private WithEvents txtPTFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFTFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFamilyFee As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPTFee As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFTFee As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A SubReport control draws another report inside this one. It renders nothing until its
    ''' Report property holds a report instance. Because the field is WithEvents, handlers can also
    ''' respond to the subreport control's own events.
    ''' </summary>
    Private WithEvents rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A CheckBox shows its checked state either from a bound data field or from its Checked
    ''' property set in code. Each box is separate, so checking one does not clear any other.
    ''' </summary>
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox33 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox34 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox35 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox36 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A Picture control draws the image assigned to it and leaves its area blank when no image is
    ''' set.
    ''' </summary>
    Private WithEvents SignImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' This second group of check boxes is declared separately from CheckBox9 through CheckBox16.
    ''' The numbering does not follow declaration order, so look controls up by name, not by
    ''' position in this list.
    ''' </summary>
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line34 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line35 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line36 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line38 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line39 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line40 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line41 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' txtNOAText is the last text box declared. Like every field here, it must be assigned before
    ''' any code reads or sets its text.
    ''' </summary>
    Private WithEvents txtNOAText As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
