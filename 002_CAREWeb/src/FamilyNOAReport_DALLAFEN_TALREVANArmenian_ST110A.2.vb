' An ActiveReports section report that builds seven display fields from raw agency, specialist,
' family and phone fields in its data source. DataInitialize registers the seven names once,
' before any records are read, so FetchData can assign to them. FetchData then runs for each
' record and recomputes all seven values from that record's source fields. DefaultIfEmpty passes
' through the text parts, and FormatField handles zip codes and phone numbers. With Option Strict
' Off, the Object field values can be joined by late-bound concatenation without casts.
Option Strict Off
Option Explicit On

Imports System
Imports CAREWeb.Utilities
Imports GrapeCity.ActiveReports

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110A
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls of the report. WithEvents lets methods of this class handle their events
    ''' with Handles clauses.
    ''' </summary>
    Private WithEvents Label332 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtGAINCCC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line336 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line338 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtGAINCCCPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line346 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line347 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtNotice As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label354 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label357 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label359 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line360 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label362 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label367 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label368 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label369 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label371 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCheckStubPayPeriod As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSchoolChildren As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line375 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label377 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line379 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line380 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line381 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label433 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtParticipantOtherDocuments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label446 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text447 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Thirteen check box controls, numbered 1 to 13; this partial class sets none of them in code.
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
    Private WithEvents Line378 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Each Fields.Add creates a calculated field that has no source column, only a name. The names
    ''' must match the keys FetchData assigns below, character for character. Adding them here,
    ''' before any fetch, means they exist when the first record arrives.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110A_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyAddress")
        Fields.Add("SpecialistContact")
        Fields.Add("FamilyCityStateZip")
        Fields.Add("AgencySpecialistPhoneNumber")
        Fields.Add("GAINCCCPhoneNumber")
        Fields.Add("AgencyStaffPhone")
        Fields.Add("SpecialistPhoneQuestions")

    End Sub
    ''' <summary>
    ''' Raised once per record. The source columns read here (AgencyStreetAddress, SpecialistPhone,
    ''' SpecialistPhone2 and the others) must be present in the data source, because each is looked
    ''' up by name on every pass.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110A_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData
        ' The result is street, a comma and a space, city/state, two spaces, then the formatted
        ' zip. For example, "12 Main St", "Town, ST" and a zip give "12 Main St, Town, ST  "
        ' followed by the formatted zip. The separators are literals, so they appear even when
        ' every part is blank.
        Fields("AgencyAddress").Value = DefaultIfEmpty(Fields("AgencyStreetAddress").Value, "") & ", " & DefaultIfEmpty(Fields("AgencyCityState").Value, "") & "  " & FormatField(Fields("AgencyZipCode").Value, "ZipCode")
        ' The result is the formatted phone, one space, then the extension. The space is literal,
        ' so a record with no extension still leaves a trailing space. This line joins with +
        ' while the matching line below uses &; under Option Strict Off both concatenate these
        ' values.
        Fields("SpecialistContact").Value = FormatField(Fields("SpecialistPhone").Value, "PhoneNumber") + " " + DefaultIfEmpty(Fields("SpecialistExtension").Value, "")
        ' The family line has only city/state and zip, without a street. The same two-space gap
        ' comes before the formatted zip.
        Fields("FamilyCityStateZip").Value = DefaultIfEmpty(Fields("CityState").Value, "") & "  " & FormatField(Fields("ZipCode").Value, "ZipCode")
        ' This builds the same phone-plus-extension text as SpecialistContact from the same two
        ' source fields, but stores it under a second name.
        Fields("AgencySpecialistPhoneNumber").Value = (FormatField(Fields("SpecialistPhone").Value, "PhoneNumber") & " ") & DefaultIfEmpty(Fields("SpecialistExtension").Value, "")
        ' Each of these three fields formats one raw phone column on its own, with no extension
        ' attached.
        Fields("GAINCCCPhoneNumber").Value = FormatField(Fields("GainCoordinatorPhoneNo").Value, "PhoneNumber")
        Fields("AgencyStaffPhone").Value = FormatField(Fields("NoProviderSpecialistPhone").Value, "PhoneNumber")
        ' This reads SpecialistPhone2, a separate column from SpecialistPhone, so it can differ
        ' from the two specialist contact fields above.
        Fields("SpecialistPhoneQuestions").Value = FormatField(Fields("SpecialistPhone2").Value, "PhoneNumber")
    End Sub

End Class
