' Builds a monthly attendance signature sheet as a section report, turning each raw data record
' into display fields before it is laid out. DataInitialize registers the combined fields by name,
' and FetchData fills them for every record from source columns such as names, addresses and the
' calendar date. ReportStart sets the visibility of a header section from a report parameter
' before any data is printed. Each detail row's background is then shaded according to that row's
' service flag.
Partial Public Class AttendanceSheetReport_VALSATRO_Monthly_Signature
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramCodeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private Sub AttendanceSheetReport_VALSATRO_Monthly_Signature_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These names must match the ones FetchData writes to, or its assignments will not reach
        ' the registered fields.
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("ProviderPhone")
        Fields.Add("ProviderAddresses")
        Fields.Add("ProviderCityStateZip")
        Fields.Add("AgencyPhone")
        Fields.Add("AgencyAddresses")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("Date")
        Fields.Add("ServiceMonth")
    End Sub

    ''' <summary>
    ''' For each record, combined values are rebuilt from raw columns. For example, DayOfWeek "Mon"
    ''' with a CalendarDate in month 3, day 5 gives Date "Mon 3/5", with no zero padding.
    ''' </summary>
    Private Sub AttendanceSheetReport_VALSATRO_Monthly_Signature_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        '' Details and "Month, Day"
        Fields("Date").Value = Fields("DayOfWeek").Value & " " & String.Format("{0}/{1}", CType(Fields("CalendarDate").Value, Date).Month, CType(Fields("CalendarDate").Value, Date).Day)

        '' Provider 
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")
        ' The two address lines are joined with a single space, so "12 Main St" and "Apt 4" give
        ' "12 Main St Apt 4".
        Fields("ProviderAddresses").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value
        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

        '' Agency
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("AgencyAddresses").Value = Fields("AgencyAddress").Value & " " & Fields("AgencyAddress2").Value
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)

        '' Combo Fields
        Fields("ServiceMonth").Value = Fields("Month").Value & " " & Fields("Year").Value
        ' First and last names are joined with a space, so "Ana" and "Lee" give "Ana Lee".
        Fields("FamilyName").Value = Fields("FamilyFirstName").Value & " " & Fields("FamilyLastName").Value
        Fields("ChildName").Value = Fields("ChildFirstName").Value & " " & Fields("ChildLastName").Value
    End Sub

    Private Sub AttendanceSheetReport_VALSATRO_Monthly_Signature_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The parameter value is assigned directly to Visible, so it has to convert to a Boolean.
        Me.ProviderNameIDHeader.Visible = Me.Parameters("_PrintSlipSheet").Value
        Document.Printer.PrinterName = ""
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        ' A row whose txtHasService value equals 0 is shaded gray; any other value leaves it
        ' white.
        If Me.txtHasService.Value = 0 Then
            Me.shpGray.BackColor = System.Drawing.Color.Gray
        Else
            Me.shpGray.BackColor = System.Drawing.Color.White
        End If
    End Sub

End Class
