' Builds a Spanish-language notice report on the GrapeCity ActiveReports section-report engine.
' This partial class declares the layout's labels, text boxes, lines, shapes, checkboxes, a
' picture and two subreport hosts as event-capable fields. Its only logic runs in the
' DataInitialize handler, which adds named fields to the report's Fields collection before any
' data is read. Text boxes and event code can then find these names even though the data source
' may supply no matching columns.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultWindowSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each field holds one control from the report layout. WithEvents lets handlers in any part of
    ''' this partial class attach to a control's events with a Handles clause, and Private keeps
    ''' code outside the class from reaching the controls directly.
    ''' </summary>
    Private WithEvents Line195 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label198 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label202 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label205 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label206 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text211 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text213 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text214 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCityState As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text217 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box179 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box371 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box393 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' This and txtAppealDate2 are two separate text boxes. Whatever fills one does not fill the
    ''' other, so each must be given its value on its own.
    ''' </summary>
    Private WithEvents txtAppealDate1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line395 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label396 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label398 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label399 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label400 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line401 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label182 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label194 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line402 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtAppealDate2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtEffectiveDateServiceAgreement As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line163 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label431 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The nineteen checkboxes, CheckBox1 through CheckBox19, are known only by number. Which
    ''' notice option each stands for comes from where it sits in the layout, not from its name.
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
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' A SubReport control draws a separate section report inside this one. It prints nothing until
    ''' a report object is assigned to its Report property.
    ''' </summary>
    Private WithEvents subChildrenSchedule As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents txtAgencyPhoneExt As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' The Picture control shows an image. Its content comes from whatever image is set on the
    ''' control, not from a text value.
    ''' </summary>
    Private WithEvents SignImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' ActiveReports raises DataInitialize before it starts fetching records. Fields added here
    ''' therefore exist when bound controls and FetchData code look them up by name, and adding them
    ''' later in the run would be too late for controls bound at the start.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DefaultWindowSpanish_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These are unbound fields with no source column behind them. Their values stay empty
        ' unless code assigns Fields("name").Value, so a text box bound to one prints blank until
        ' that happens.
        Me.Fields.Add("HearingAgencyCityStateZip")
        Me.Fields.Add("FormattedAppealsContact")
        ' The _ZALDEMEX names form a second, parallel set of hearing address and appeals contact
        ' fields. Both sets are always registered, so either one can be filled without the other.
        Me.Fields.Add("HearingAgencyCityStateZip_ZALDEMEX")
        Me.Fields.Add("FormattedAppealsContact_ZALDEMEX")
        ' This combined city, state and ZIP field is registered alongside the separate
        ' txtCityState and txtZipCode text boxes. Either a single bound value or separate parts
        ' can then feed the address lines.
        Me.Fields.Add("CityStateZip")
        ' The signature field is added with the text fields. A name lookup on it succeeds whether
        ' or not the source data carries a signature column.
        Me.Fields.Add("Signature")
    End Sub

End Class
