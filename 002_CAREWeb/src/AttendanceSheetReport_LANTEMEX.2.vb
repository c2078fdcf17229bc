' Section report event handlers that prepare and style each row. FetchData rewrites phone, name
' and address fields from the raw record values, ReportStart sets header visibility from a
' parameter, and the Format handlers shade detail rows and toggle the fee footer.
Imports GrapeCity.ActiveReports
Imports System.Drawing

Partial Public Class AttendanceSheetReport_LANTEMEX
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Runs once per fetched record, so the derived name and address fields are rebuilt from that
    ''' record's raw fields each time.
    ''' </summary>
    Private Sub AttendanceSheetReport_LANTEMEX_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")
        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)
        Fields("SpecialistName").Value = Utilities.FixName(Fields("SpecialistFirstName").Value, Fields("SpecialistLastName").Value, 0)
        Fields("AccountantName").Value = Utilities.FixName(Fields("AccountantFirstName").Value, Fields("AccountantLastName").Value, 0)

        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        ' Parts are joined with single spaces, so an empty second address line leaves a double
        ' space.
        Fields("ProviderAddressFormatted").Value = Fields("ProviderAddress1").Value & " " & Fields("ProviderAddress2").Value & " " & Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)

    End Sub
    Private Sub AttendanceSheetReport_LANTEMEX_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value
    End Sub
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Or evaluates both sides, so IsHoliday is called even when the row has no service.
        If txtHasService.Value = 0 Or Utilities.IsHoliday(txtCalendarDate.Value) Then
            Detail.BackColor = Color.LightGray
        Else
            ' Explicitly resetting to white stops a gray color set for an earlier row from
            ' carrying over to later rows.
            Detail.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Val reads only a leading number and gives 0 for non-numeric text, so such a fee counts as no
    ''' fee.
    ''' </summary>
    Private Sub FamilyFeeFooter_Format(sender As Object, e As EventArgs) Handles FamilyFeeFooter.Format
        ' Shows the footer when either fee is numerically greater than zero.
        FamilyFeeFooter.Visible = Val(txtFullTimeFee.Value.ToString) > 0 Or Val(txtPartTimeFee.Value.ToString) > 0
    End Sub


End Class
