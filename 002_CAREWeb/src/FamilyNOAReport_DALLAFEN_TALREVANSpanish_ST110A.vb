' Builds an ActiveReports section report from labels, text boxes, lines, a shape and check boxes,
' and fills seven display fields from the raw fields of each record. Two event handlers work in
' sequence. DataInitialize registers the seven calculated fields once, before any data is read.
' FetchData then runs for each record: it reads raw fields such as AgencyZipCode and
' SpecialistPhone and writes the combined, formatted text into the calculated fields. All phone
' and zip formatting goes through the shared Utilities.FormatField helper, so those values appear
' as that helper renders them.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110A
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The report's visual controls are held as WithEvents fields so that their events can be
    ''' handled with Handles clauses. The numbered names say nothing about content, so check what
    ''' each control shows before changing it.
    ''' </summary>
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' These are thirteen check boxes, CheckBox26 through CheckBox38, declared in sequence
    ''' alongside the other controls.
    ''' </summary>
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
    Private WithEvents Line336 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line338 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' The calculated fields must be added here, before FetchData runs, because FetchData assigns
    ''' to them by name and those entries must already exist in Fields. None of the source fields
    ''' that FetchData reads, such as AgencyStreetAddress, are added here.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110A_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("AgencyAddress")
        Me.Fields.Add("SpecialistContact")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("AgencySpecialistPhoneNumber")
        Me.Fields.Add("GAINCCCPhoneNumber")
        Me.Fields.Add("AgencyStaffPhone")
        Me.Fields.Add("SpecialistPhoneQuestions")
    End Sub

    ''' <summary>
    ''' This runs once per record and overwrites all seven calculated fields each time, so no value
    ''' carries over from the previous record.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110A_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' The address is built as street, then ", ", then city/state, then two spaces, then the
        ' formatted zip. For example, "100 Main St" and "Dallas, TX" give "100 Main St, Dallas, TX
        ' " followed by FormatField's zip text. The separators are literals, so they appear even
        ' when a part comes back empty.
        Me.Fields("AgencyAddress").Value = Utilities.DefaultIfEmpty(Me.Fields("AgencyStreetAddress").Value, "") & ", " & Utilities.DefaultIfEmpty(Me.Fields("AgencyCityState").Value, "") & "  " & Utilities.FormatField(Me.Fields("AgencyZipCode").Value, "ZipCode")
        ' The formatted phone, a space and the extension are joined here. The expression matches
        ' the one for AgencySpecialistPhoneNumber, so both fields end up with the same text and
        ' controls bound to either one show the same number.
        Me.Fields("SpecialistContact").Value = Utilities.FormatField(Me.Fields("SpecialistPhone").Value, "PhoneNumber") + " " + Utilities.DefaultIfEmpty(Me.Fields("SpecialistExtension").Value, "")
        ' This follows the same pattern as AgencyAddress without the street part: the family
        ' city/state, two spaces, then the formatted zip.
        Me.Fields("FamilyCityStateZip").Value = Utilities.DefaultIfEmpty(Me.Fields("CityState").Value, "") & "  " & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
        Me.Fields("AgencySpecialistPhoneNumber").Value = Utilities.FormatField(Me.Fields("SpecialistPhone").Value, "PhoneNumber") + " " & Utilities.DefaultIfEmpty(Me.Fields("SpecialistExtension").Value, "")
        ' Unlike AgencyStaffPhone, the formatted result is passed through DefaultIfEmpty with ""
        ' as the fallback, so the field gets that default whenever the formatted number is empty.
        Me.Fields("GAINCCCPhoneNumber").Value = Utilities.DefaultIfEmpty(Utilities.FormatField(Me.Fields("GainCoordinatorPhoneNo").Value, "PhoneNumber"), "")
        ' The formatted value is stored directly, with no DefaultIfEmpty wrapper, so this field
        ' gets whatever FormatField returns for the raw NoProviderSpecialistPhone value.
        Me.Fields("AgencyStaffPhone").Value = Utilities.FormatField(Me.Fields("NoProviderSpecialistPhone").Value, "PhoneNumber")
        ' The source here is SpecialistPhone2, a different field from the SpecialistPhone used for
        ' SpecialistContact. It is wrapped in DefaultIfEmpty the same way as GAINCCCPhoneNumber.
        Me.Fields("SpecialistPhoneQuestions").Value = Utilities.DefaultIfEmpty(Utilities.FormatField(Me.Fields("SpecialistPhone2").Value, "PhoneNumber"), "")
    End Sub
End Class
