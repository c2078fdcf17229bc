' Builds an attendance sheet with the ActiveReports section report engine. DataInitialize
' registers extra calculated fields, and FetchData then fills them for each record from the raw
' data source fields, using Utilities helpers for names, addresses, phone numbers and dates. The
' fields must be registered before FetchData assigns to them, so any new calculated field needs a
' matching name in both handlers. ReportStart shows or hides the provider header once from a
' report parameter. The Detail Format handler shades each row by whether it has service.
Partial Public Class AttendanceSheetReport_Placer
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents txtProviderAPID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Header and footer pairs for grouping by child last name, child first name, schedule ID,
    ''' program display and schedule year.
    ''' </summary>
    Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramDisplayHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramDisplayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ' Data source fields
    '
    ' ProviderName
    ' ProviderCity
    ' ProviderState
    ' ProviderZipCode
    ' ProviderAddress1
    ' ProviderAddress2
    ' FamilyFirstName
    ' FamilyLastName
    ' ChildFirstName
    ' ChildLastName
    ' ProviderPhone
    ' SpecialistFirstName
    ' SpecialistLastName
    ' CalendarDate
    ' AgencyAddress1
    ' AgencyAddress2
    ' AgencyCity
    ' AgencyState
    ' AgencyZipCode
    ' AgencyPhone
    ' PermanentNote
    ' TemporaryNote

    'Calculated fields created by DataInitialize
    '
    ' ProviderCityStateZipCode 
    ' ProviderStreetAddress
    ' ProviderAddressCompact

    ' ParentName
    ' ChildName
    ' AgencyCityStateZipCode

    ' Date (from CalendarDate)
    ' CalDate (from CalendarDate, day of the week only)
    ' Provider_APID

    Private Sub AttendanceSheetReport_Placer_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize

        ' These names become fields on every record, and FetchData writes to them by the same
        ' string. A misspelled name in either place makes the two handlers refer to different
        ' fields.
        Fields.Add("ProviderCityStateZipCode")
        Fields.Add("ProviderStreetAddress")
        Fields.Add("ProviderAddressCompact")
        Fields.Add("ParentName")
        Fields.Add("ChildName")
        Fields.Add("ProviderPhone")
        Fields.Add("SpecialistName")
        Fields.Add("CalDate")
        Fields.Add("Date")
        Fields.Add("AgencyCityStateZipCode")
        Fields.Add("Provider_APID")
    End Sub

    Private Sub AttendanceSheetReport_Placer_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' The ", " is added to the city before the call, so city and state arrive already
        ' separated. The agency address below is passed without it.
        Fields("ProviderCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value & ", ", Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)
        ' DefaultIfEmpty swaps an empty address part for "" so the join still works. A missing
        ' second line leaves a trailing space, so "12 Oak St" with nothing after it becomes "12
        ' Oak St ".
        Fields("ProviderStreetAddress").Value = Utilities.DefaultIfEmpty(Fields("ProviderAddress1").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("ProviderAddress2").Value, "")
        ' The compact form puts the street, city and formatted zip on one line and leaves out the
        ' state.
        Fields("ProviderAddressCompact").Value = Utilities.DefaultIfEmpty(Fields("ProviderAddress1").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("ProviderAddress2").Value, "") & " " & Fields("ProviderCity").Value & " " & Utilities.FormatField(Fields("ProviderZipCode").Value, "ZipCode")
        ' Parent and child names use last-first order, while the specialist name below uses
        ' FixName's default order.
        Fields("ParentName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, Utilities.NameOrder.L_F)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, Utilities.NameOrder.L_F)
        ' The raw phone value is replaced by its formatted form in the same field. AgencyPhone
        ' below is handled the same way.
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")
        Fields("SpecialistName").Value = Utilities.FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value)
        ' "ddd" gives the short weekday name of CalendarDate, such as "Mon" for a Monday in
        ' English culture.
        Fields("CalDate").Value = Format(Fields("CalendarDate").Value, "ddd")
        ' DatePart "d" gives the day of the month, so the 15th of any month yields 15.
        Fields("Date").Value = DatePart("d", Fields("CalendarDate").Value)
        Fields("AgencyCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("Provider_APID").Value = Fields("ProviderAPID").Value
    End Sub

    Private Sub AttendanceSheetReport_Placer_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        ' The _PrintSlipSheet parameter is read once at report start and decides for the whole run
        ' whether ProviderIDHeader prints.
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value
    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        ' A txtHasService value of 0 shades the row light gray. The Else branch sets white
        ' explicitly because one Detail section is formatted for every record, so the gray from an
        ' earlier row would otherwise carry over.
        If txtHasService.Value = 0 Then
            Detail.BackColor = Drawing.Color.LightGray
        Else
            Detail.BackColor = Drawing.Color.White
        End If
    End Sub

End Class
