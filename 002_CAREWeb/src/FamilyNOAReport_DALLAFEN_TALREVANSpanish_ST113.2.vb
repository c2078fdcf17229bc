' Declares the controls of a section-based ActiveReports report and registers extra data fields
' before the report reads any records. Each control is held in a private WithEvents field, so any
' part of this partial class can attach handlers to it through a Handles clause. The
' DataInitialize handler runs once per report run, before records are fetched, and adds three
' named fields to the report's Fields collection. Code can then assign or read those fields for
' each record during the data phase. The fields have to exist before that phase starts, which is
' why they are added in this handler and not later in the run.
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Labels and lines hold the fixed captions and rules of the layout. They are class fields
    ''' rather than locals, so code anywhere in the class can move, hide or restyle them while the
    ''' report runs.
    ''' </summary>
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line53 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' A WithEvents field is Nothing until a control is assigned to it. Reading Text or another
    ''' property before that assignment raises a NullReferenceException, so any code that fills
    ''' these text boxes must run after the controls are created.
    ''' </summary>
    Private WithEvents txtNOADate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrimaryParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgency As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label244 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label275 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label279 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label283 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label291 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label293 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line298 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtOtherDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label302 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtForwardedDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label304 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtForwardedAgency As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label305 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label306 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtOverAgeLimitChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOverAgeLimitChildAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label308 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNoInformationDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCounty As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line322 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line323 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line324 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line325 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line326 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line265 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line266 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line267 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line268 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line269 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line270 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line271 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line272 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' These three text boxes are known only by number, so find where each one is placed and bound
    ''' before you change it.
    ''' </summary>
    Private WithEvents Text281 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text282 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text283 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNOAText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The check-box numbers do not follow their declaration order (11, 12, 16, 17, 18, 15, 14, 13,
    ''' then 19 further down). Refer to each one by name, not by its position in this list.
    ''' </summary>
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Line327 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' A group footer is a report section, not a control. Declaring it WithEvents lets the class
    ''' handle its section events, such as Format, which ActiveReports raises before it renders the
    ''' footer for each group.
    ''' </summary>
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' Handles Me.DataInitialize attaches this method to the report's own event, so it runs without
    ''' an explicit call. ActiveReports raises the event before it fetches the first record, and
    ''' that is the point where fields for the run are meant to be added.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST113_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Each name becomes an unbound field with no data-source column behind it. Its value stays
        ' empty until code sets Fields(name).Value for the current record, typically in the
        ' FetchData event.
        Me.Fields.Add("FamilyCityStateZipCode")
        ' If you add more calculated fields, add them in this handler too, so they exist before
        ' the first record is read.
        Me.Fields.Add("HearingCityStateZipCode")
        Me.Fields.Add("LocalLegalAidCityStateZipCode")
    End Sub
End Class
