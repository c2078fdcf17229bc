' Section report that copies three criteria parameters into a private list when the report starts,
' then sets extra fields on each fetched record. The criteria fields come from that list, and the
' invoice date is read straight from the report parameters. ReportStart must fill the list before
' FetchData reads it.
Imports System.Data.SqlClient

Public Class FamilyFeeRegisterReport
    ''' <summary>
    ''' Filled once in ReportStart and read on every FetchData; it holds only the three criteria
    ''' keys.
    ''' </summary>
    Dim addParams As New List(Of SqlParameter)

    Private Sub FamilyFeeRegisterReport_DataInitialize(sender As Object, e As System.EventArgs) Handles Me.DataInitialize
        ' Add new field to get starting and stopping date 02/25/2019
        Me.Fields.Add("CriteriaDivision")
        Me.Fields.Add("CriteriaStartDate")
        Me.Fields.Add("CriteriaStopDate")

        ' These two fields are not read from the data source, so they are added here before
        ' FetchData sets them.
        Me.Fields.Add("PaymentRateType")
        Me.Fields.Add("InvoiceDate")
    End Sub

    Private Sub FamilyFeeRegisterReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Added the criteria values for data team 02/25/2019
        Me.Fields.Item("CriteriaDivision").Value = Utilities.FindParameterValue(addParams, "_DivisionName", "")
        Me.Fields.Item("CriteriaStartDate").Value = Utilities.FindParameterValue(addParams, "@criStartDate", Nothing)
        Me.Fields.Item("CriteriaStopDate").Value = Utilities.FindParameterValue(addParams, "@criStopDate", Nothing)

        ' Concatenates the two codes with no separator, so "A" and "B" give "AB".
        Me.Fields.Item("PaymentRateType").Value = Me.Fields.Item("PaymentType").Value & Me.Fields.Item("RateType").Value
        Me.Fields.Item("InvoiceDate").Value = Me.Parameters("_InvoiceDate").Value
    End Sub

    Private Sub FamilyFeeRegisterReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        For Each aParam In Me.Parameters
            ' Each value is converted to its declared type first, with DBNull as the fallback when
            ' it is empty.
            If aParam.Key = "_DivisionName" Or aParam.Key = "@criStartDate" Or aParam.Key = "@criStopDate" Then addParams.Add(New SqlParameter(aParam.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(aParam.Value, aParam.Type), DBNull.Value)))
        Next

    End Sub

End Class
