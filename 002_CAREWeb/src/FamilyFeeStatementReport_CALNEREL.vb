' Builds a family fee statement report. The DataInitialize handler registers calculated fields,
' and FetchData fills them for each record from the raw address, phone and period columns and the
' "_Comments" parameter. Detail Format adds each in-period charge into "CurrentCharges", and the
' family footer totals the balance and picks its label.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports DDCssLib
Imports System.Drawing.Printing


Public Class FamilyFeeStatementReport_CALNEREL

    Private Sub FamilyFeeStatementReport_CALNEREL_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("StatementPeriod") 'Formatted Period for the header
        Fields.Add("FamilyCityStateZip")
        Fields.Add("AgencyCityStZip")
        Fields.Add("ProviderAddress")
        Fields.Add("ProviderCityStateZip")
        Fields.Add("FormattedAgencyPhone")
        Fields.Add("FormattedSpecialistPhone")
    End Sub

    Private Sub FamilyFeeStatementReport_CALNEREL_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Dim dtStart As Object = Fields("StatementStart").Value
        Dim dtStop As Object = Fields("StatementStop").Value
        ' A Nothing or DBNull date becomes an empty string, so a missing start gives "From  To
        ' 3/31/2024". Any other value is parsed and shown as the current culture's short date.
        dtStart = If(dtStart Is Nothing Or dtStart Is System.DBNull.Value, "", Date.Parse(dtStart).ToShortDateString())
        dtStop = If(dtStop Is Nothing Or dtStop Is System.DBNull.Value, "", Date.Parse(dtStop).ToShortDateString())
        Fields("StatementPeriod").Value = "From " & dtStart & " To " & dtStop
        ' Only the family line is upper-cased; the agency and provider lines keep the case the
        ' data has.
        Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Fields("FamilyCity").Value, Fields("FamilyState").Value, Fields("FamilyZip").Value, True).ToUpper
        Fields("AgencyCityStZip").Value = Utilities.FixCityStateZip(Fields("CALNEREL_AgencyCity").Value, Fields("CALNEREL_AgencyState").Value, Fields("CALNEREL_AgencyZip").Value, True)
        Fields("FormattedAgencyPhone").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Fields("CALNEREL_AgencyPhone").Value, ""))
        Fields("ProviderAddress").Value = Fields("ProviderAddress").Value
        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZip").Value, True)

        ' The comment comes from a report parameter, so every record shows the same text.
        txtComments.Text = Utilities.DefaultIfEmpty(Parameters("_Comments").Value.ToString(), "")

    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail.Format
        'Summary all Current Charges that are within the statement period
        If Date.Parse(txtFeeStartDate.Value).Date >= Date.Parse(txtStartDate.Value).Date And Not txtCharges.Value Is DBNull.Value Then
            ' A charge counts only when its fee start date falls on or after the statement start
            ' date, compared by date alone and ignoring the time of day.
            Fields("CurrentCharges").Value += txtCharges.Value
        End If
    End Sub

    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        ' A blank prior or current amount counts as 0. For example, prior 50 plus current due -80
        ' gives -30, which gets the "Credit Balance:" label.
        txtTotalDue.Value = Utilities.DefaultIfEmpty(txtPriorCharges.Value, 0) + Utilities.DefaultIfEmpty(txtCurrentDue.Value, 0)
        txtTotalAmountDueIDF.Value = txtTotalDue.Value
        txtPaymentDueDateIDF.Value = Parameters("_DueDate").Value
        ' A zero balance and a positive balance both show "Total Amount Due:"; only a negative
        ' total changes the label.
        If txtTotalDue.Value = 0 Then
            lblAmountDue.Value = "Total Amount Due:"
        ElseIf txtTotalDue.Value < 0 Then
            lblAmountDue.Value = "Credit Balance:"
        Else
            lblAmountDue.Value = "Total Amount Due:"
        End If
    End Sub

End Class
