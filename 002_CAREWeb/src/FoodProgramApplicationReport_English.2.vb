' Defines the English food program application report as an ActiveReports section report, holding
' its drawn controls and group sections as fields. When report data is initialized, an event
' handler registers fourteen unbound fields by name: eligibility flags, price categories, and
' center contact and program-year details. Report controls can then bind to those names, so each
' name must match exactly where it is used.
Partial Public Class FoodProgramApplicationReport_English
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets any method of this class handle these controls' events with a Handles
    ''' clause, such as the Format event of a section.
    ''' </summary>
    Private WithEvents Line13English As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape5English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label21English As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' These group header and footer sections repeat around each run of records that share a
    ''' grouping value. Holding them as WithEvents fields lets code respond as each section is laid
    ''' out.
    ''' </summary>
    Private WithEvents DetailTypeFooterEnglish As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PrimaryLastNameHeaderEnglish As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PrimaryLastNameFooterEnglish As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader1English As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents gfPageThreeEnglish As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox1English As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2English As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader2English As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents MessageFooterEnglish As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label15English As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' DataInitialize fires once, before the first record is fetched. Fields added here therefore
    ''' exist for the whole run and can be bound by name from that point on.
    ''' </summary>
    Private Sub FoodProgramApplicationReport_English_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Fields.Add only registers an unbound field name; it carries no value until the report is
        ' given one for each record.
        Fields.Add("CategoricallyFreeYes")
        Fields.Add("CategoricallyFreeNo")
        Fields.Add("FosterChildYes")
        Fields.Add("FosterChildEligibilityNo")
        Fields.Add("FosterChildEligibilityYes")
        Fields.Add("Free")
        Fields.Add("ReducedPrice")
        Fields.Add("Base")
        Fields.Add("PhoneNumber")
        Fields.Add("CenterName")
        Fields.Add("Address")
        Fields.Add("City")
        Fields.Add("ZipCode")
        Fields.Add("ProgramYear")
    End Sub

End Class
