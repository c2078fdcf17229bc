' Defines the calculated fields for a family notice report built on an ActiveReports section
' report, and fills them for each record from raw columns in the bound data. DataInitialize
' registers seven unbound field names once before any record is read. FetchData then runs for each
' record and writes a combined or formatted string into each of those names. Both handlers work
' through the report's shared Fields collection, so FetchData depends on DataInitialize having
' added its target names first. The remaining declarations hold the report's labels, text boxes,
' lines and check boxes as WithEvents fields.
Imports GrapeCity.ActiveReports


Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST110A
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each control is a report-level field declared WithEvents, so a method of this class can
    ''' attach to its events through a Handles clause.
    ''' </summary>
    Private WithEvents Label332 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtGAINCCC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line336 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line338 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtGAINCCCPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencySpecialistPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    Private WithEvents Label361 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label362 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpecialistAgency As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line365 As GrapeCity.ActiveReports.SectionReportModel.Line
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

    ''' <summary>
    ''' Adding these names creates calculated fields alongside the data source's own columns;
    ''' without this step, the writes in FetchData would target names the Fields collection does not
    ''' hold. Each name added here is assigned by one line in FetchData.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST110A_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyAddress")
        Fields.Add("SpecialistContact")
        Fields.Add("FamilyCityStateZip")
        Fields.Add("AgencySpecialistPhoneNumber")
        Fields.Add("GAINCCCPhoneNumber")
        Fields.Add("AgencyStaffPhone")
        Fields.Add("SpecialistPhoneQuestions")
    End Sub

    ''' <summary>
    ''' Runs once per fetched record, after that record's source columns are in Fields, so every
    ''' calculated value is rebuilt from the current row rather than carried over from the previous
    ''' one.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST110A_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Produces street, a comma and a space, city-state, two spaces, then the formatted ZIP.
        ' Empty street and city parts fall back to an empty string, so a record with only a ZIP
        ' yields a comma followed by three spaces before the formatted ZIP.
        Fields("AgencyAddress").Value = Utilities.DefaultIfEmpty(Fields("AgencyStreetAddress").Value, "") & ", " & Utilities.DefaultIfEmpty(Fields("AgencyCityState").Value, "") & "  " & Utilities.FormatField(Fields("AgencyZipCode").Value, "ZipCode")
        ' The phone is formatted and the extension follows after a single space, so a record
        ' without an extension leaves a trailing space.
        Fields("SpecialistContact").Value = Utilities.FormatField(Fields("SpecialistPhone").Value, "PhoneNumber") + " " + Utilities.DefaultIfEmpty(Fields("SpecialistExtension").Value, "")
        ' Uses the same layout as the agency address without the street part: city-state, two
        ' spaces, then the formatted ZIP.
        Fields("FamilyCityStateZip").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & "  " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        ' Builds the same phone-plus-extension text as SpecialistContact from the same two
        ' columns, stored under a second field name.
        Fields("AgencySpecialistPhoneNumber").Value = Utilities.FormatField(Fields("SpecialistPhone").Value, "PhoneNumber") & " " & Utilities.DefaultIfEmpty(Fields("SpecialistExtension").Value, "")
        ' This line and the next two each pass one source phone column through PhoneNumber
        ' formatting with no extension appended. They differ only in which column feeds which
        ' calculated field.
        Fields("GAINCCCPhoneNumber").Value = Utilities.FormatField(Fields("GainCoordinatorPhoneNo").Value, "PhoneNumber")
        Fields("AgencyStaffPhone").Value = Utilities.FormatField(Fields("NoProviderSpecialistPhone").Value, "PhoneNumber")
        Fields("SpecialistPhoneQuestions").Value = Utilities.FormatField(Fields("SpecialistPhone2").Value, "PhoneNumber")
    End Sub
End Class
