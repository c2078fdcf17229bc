' Fills a section report's data before printing, and declares check box controls that no handler
' here uses. DataInitialize registers four calculated fields: ParentName, StreetAddress,
' ProviderAddress and ChildName. FetchData can then assign them for each record. FetchData reads
' bound source fields, joins the address parts, passes names, phone numbers and zip codes through
' helper routines, and writes every result back into the same Fields collection. It also stamps
' the current time on txtNow.
Partial Public Class ContractingDataFormReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents CheckBox24 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox25 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox26 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox27 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox28 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox29 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox30 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox31 As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    ''' <summary>
    ''' Runs before any record is fetched; the fields added here are unbound, so they must exist
    ''' before FetchData assigns them values.
    ''' </summary>
    Private Sub ContractingDataFormReport_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ParentName")
        Me.Fields.Add("StreetAddress")
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ChildName")
    End Sub

    Private Sub ContractingDataFormReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' A DBNull agency name is left untouched rather than passed to UCase.
        If Fields("AgencyName").Value IsNot DBNull.Value Then
            Fields("AgencyName").Value = DefaultIfEmpty(UCase(Fields("AgencyName").Value), Nothing)
        End If
        ' The single space is always inserted, so an empty second line still leaves a trailing
        ' space.
        Fields("StreetAddress").Value = DefaultIfEmpty(Fields("FamilyAddress1").Value, "") & " " & DefaultIfEmpty(Fields("FamilyAddress2").Value, "")
        ' The parent name comes from the primary first and last names, with Nothing as the
        ' fallback when the helper's result is empty.
        Fields("ParentName").Value = DefaultIfEmpty(FixName(Fields("PrimaryFirstName").Value, Fields("PrimaryLastName").Value, 2), Nothing)
        ' These phone and zip fields are overwritten in place, so the formatted value replaces the
        ' source value for this record.
        Fields("PrimaryHomePhone").Value = DefaultIfEmpty(FixPhoneFormat(Fields("PrimaryHomePhone").Value), Nothing)
        Fields("PhoneNumber").Value = DefaultIfEmpty(FixPhoneFormat(Fields("PhoneNumber").Value), Nothing)
        Fields("FamilyZipCode").Value = DefaultIfEmpty(FormatField(Fields("FamilyZipCode").Value, "ZipCode"), Nothing)
        Fields("Phone").Value = DefaultIfEmpty(FixPhoneFormat(Fields("Phone").Value), Nothing)
        ' The provider address uses two spaces as its separator, unlike the street address.
        Fields("ProviderAddress").Value = DefaultIfEmpty(Fields("ProviderAddress1").Value, "") & "  " & DefaultIfEmpty(Fields("ProviderAddress2").Value, "")
        Fields("ProviderZipCode").Value = DefaultIfEmpty(FormatField(Fields("ProviderZipCode").Value, "ZipCode"), Nothing)
        Fields("ChildName").Value = DefaultIfEmpty(FixName(Fields("FirstName").Value, Fields("LastName").Value, 2), Nothing)
        ' Assigned again on every record, so the printed time can differ slightly between records.
        txtNow.Value = Now
    End Sub
End Class
