' Declares the controls of an ActiveReports section report: three group header sections, three
' group footer sections, and the labels, text boxes, check boxes and lines laid out on the report.
' Each field is Private WithEvents, so it can be reached only inside this class. Assigning a
' control instance to a field wires up any handler in the class whose Handles clause names that
' field. Until a field is assigned it holds Nothing, and any member access through it then throws
' a NullReferenceException.
Partial Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Group header and group footer sections print around each group the report engine forms.
    ''' Because they are WithEvents, their Format and BeforePrint events can be handled by name to
    ''' adjust contents before output.
    ''' </summary>
    Private WithEvents Header1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Header2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Label controls show the fixed Text they are given. TextBox controls can also take a
    ''' DataField binding, or have their Text set in code before the section prints.
    ''' </summary>
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label288 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label287 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label271 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label273 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label291 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label293 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label294 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label296 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label298 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label302 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label325 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label369 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' CheckBox controls draw a box with optional caption text; whether the box shows as ticked
    ''' follows the Checked value, whether that value is set in code or comes from a bound field.
    ''' </summary>
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' These TextBox fields follow the same rules as TextBox1: their Text comes either from a
    ''' DataField binding or from code that runs before their section prints.
    ''' </summary>
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label286 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line controls draw a straight segment between the X1/Y1 and X2/Y2 points held by each
    ''' control; they carry no data.
    ''' </summary>
    Private WithEvents Line55 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line56 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line57 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line58 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line59 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label342 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label343 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label344 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label345 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line72 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Like the other TextBox fields, these six can each be bound through DataField or filled in
    ''' code. Keeping them as named fields lets handlers in this class reach each one directly.
    ''' </summary>
    Private WithEvents txtChildName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRate1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateUnits1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateTotal1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateType1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' These Label fields, like Label43, print only their fixed Text, unless code in this class
    ''' changes it before the section prints.
    ''' </summary>
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label351 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label352 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label353 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' These five Line fields, like Line55 to Line59, only draw; the position and length of each
    ''' come from its own coordinates.
    ''' </summary>
    Private WithEvents Line354 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line355 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line356 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line357 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line358 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
