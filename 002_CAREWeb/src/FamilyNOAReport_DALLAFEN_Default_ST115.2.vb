' Defines the controls of a GrapeCity ActiveReports section report: labels, check boxes, lines,
' text boxes and a report-info control. Each control is held in a WithEvents field, so Handles
' clauses in this partial class or its other parts can attach to its events. The only logic here
' is the DataInitialize handler. When the report is about to start reading data, that handler adds
' three named fields to the report's Fields collection. Bound controls, or code that fills each
' record, can then refer to those fields by name.
Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each control lives in a private WithEvents field, which is what lets a method name the
    ''' control in a Handles clause. The numbered names show nothing about where a control sits on
    ''' the page, so find it in the layout before moving or deleting it.
    ''' </summary>
    Private WithEvents Label438 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' CheckBox25 through CheckBox45 form an unbroken run of 21 check boxes. A check box in
    ''' ActiveReports shows a boolean state, taken either from a bound field or from code that sets
    ''' its Checked property.
    ''' </summary>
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
    Private WithEvents CheckBox41 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox42 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox43 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox44 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox45 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' Line controls only draw rules and boxes on the page; they carry no data.
    ''' </summary>
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A ReportInfo control displays report-level values such as page numbers or the run date/time.
    ''' What it shows depends on its format string, not on the data source.
    ''' </summary>
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label372 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The four txtPrimaryParent and txtAgency text boxes display data. Each gets its value either
    ''' from the field named in its DataField or from code that assigns its Text.
    ''' </summary>
    Private WithEvents txtPrimaryParentCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label370 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Text295 and Text236 are data text boxes with generic names. Check their DataField or any
    ''' code that sets them before reusing them.
    ''' </summary>
    Private WithEvents Text295 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrimaryParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text236 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrimaryParentAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line298 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label371 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line326 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label327 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line328 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Label373 is declared as a TextBox, not a Label, despite its name. It therefore has the
    ''' TextBox members, such as DataField, and any code that uses it must treat it as a TextBox.
    ''' </summary>
    Private WithEvents Label373 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' DataInitialize fires once, before the report fetches any record. Fields must be added at
    ''' this point so that they already exist when records are read and controls bound to them are
    ''' filled. Adding them any later would leave those names missing from the collection during
    ''' data fetching.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_Default_ST115_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' Each Fields.Add call creates an unbound field, keyed by exactly this string, that the
        ' data source does not fill. Its value for each record has to be assigned in code. A
        ' control whose DataField holds the same string, for example "CityStateZip", then displays
        ' that value. A mismatch in spelling or case leaves the control blank.
        Me.Fields.Add("CityStateZip")
        Me.Fields.Add("LocalAgencyCityStateZip")
        ' The three field names are separate entries, so each needs its own value assigned per
        ' record. Renaming one here means also renaming it in every control and every piece of
        ' code that uses it.
        Me.Fields.Add("HearingAgencyCityStateZip")
    End Sub

End Class
