Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox20 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox22 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox23 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox24 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox25 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox26 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox27 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox28 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox29 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox30 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox31 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox32 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox33 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox34 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox35 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox36 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox37 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox38 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox39 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox40 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents rtbNOAText2 As GrapeCity.ActiveReports.SectionReportModel.RichTextBox
    Private WithEvents Label244 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line245 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label246 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line247 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label248 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line249 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label250 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line251 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label252 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line253 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label254 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line255 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label256 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line257 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label258 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line259 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label261 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label262 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNOADate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text274 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text275 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text276 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text277 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text278 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text279 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text280 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label297 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line278 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line284 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label264 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line265 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line266 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line267 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line268 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line269 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line270 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line271 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line272 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text281 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text282 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text283 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents rtbNOAText As GrapeCity.ActiveReports.SectionReportModel.RichTextBox
End Class
