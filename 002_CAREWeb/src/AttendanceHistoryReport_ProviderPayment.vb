' Builds a provider-payment attendance history report. At report start it collects the child, date
' range and provider criteria plus the user ID, runs a stored procedure, and binds the resulting
' data set to a calculation subreport. Footer format handlers then fill note text boxes from
' report parameters and compute evening/weekend hours as a percentage of total hours, guarding
' against a zero total.
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports.Document

Public Class AttendanceHistoryReport_ProviderPayment


    Private Sub AttendanceHistoryReport_ProviderPayment_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize

        Fields.Add("DateRange")

    End Sub

    Private Sub AttendanceHistoryReport_ProviderPayment_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData


    End Sub

    Private Sub AttendanceHistoryReport_ProviderPayment_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart

        Dim DBUtils As New CAREData.DatabaseUtilities
        Dim sqlParams As New List(Of SqlClient.SqlParameter)
        Dim ds As DataSet

        ' Only these four criteria keys are forwarded; each value goes through FixDataType with
        ' its declared type, and DefaultIfEmpty with DBNull.Value as the fallback.
        For Each p In Me.Parameters
            If p.Key = "@criChildID" Or p.Key = "@criStartDate" Or p.Key = "@criStopDate" Or p.Key = "@criProviderID" _
                Then sqlParams.Add(New SqlClient.SqlParameter(p.Key, DefaultIfEmpty(FixDataType(p.Value, p.Type), DBNull.Value)))
        Next

        ' The user ID is added on every run, outside the criteria filter.
        sqlParams.Add(New SqlClient.SqlParameter("@criUserID", Me.Parameters("_UserID").Value))
        ds = DBUtils.ExecuteProcedureReturnDataSet("srptAttendanceHistory_PPEntry_Calculation", sqlParams.ToArray)

        Dim tmp As New AttendanceHistoryReport__ProviderPayment_Calculation
        tmp.DataSource = ds
        tmp.DataMember = "TableName"

        Me.subCalc.Report = tmp
    End Sub

    Private Sub ChildNameFooter_Format(sender As Object, e As EventArgs) Handles ChildNameFooter.Format

        txtPaymentNotes.Value = Me.Parameters("_PPNotes").Value
        txtFamilySpecialistNotes.Value = Me.Parameters("_FamilySpecialistNote").Value

        Dim dc_EveWknd As Decimal = txtGrandTotals_EveWknd.Value
        Dim dc_Total As Decimal = txtGrandTotal.Value

        ' For example, 6 evening/weekend hours out of 24 total gives 25; a zero total shows 0
        ' instead of dividing by zero.
        If txtGrandTotal.Value <> 0 Then
            txtGrandTotals_EveWkndPercent.Value = (dc_EveWknd / dc_Total) * 100
        Else
            txtGrandTotals_EveWkndPercent.Value = 0
        End If

    End Sub

    Private Sub GroupFooter1_Format(sender As Object, e As EventArgs) Handles GroupFooter1.Format
        Dim dc_EveWknd As Decimal = txtEveningWeekendTotals.Value
        Dim dc_Total As Decimal = txtTotalHours.Value

        ' Same calculation as the grand totals, but for one group's totals.
        If txtTotalHours.Value <> 0 Then
            txtWeeklyEveWkndPercent.Value = (dc_EveWknd / dc_Total) * 100
        Else
            txtWeeklyEveWkndPercent.Value = 0
        End If
    End Sub

    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles CalculationHeader.Format


    End Sub
End Class
