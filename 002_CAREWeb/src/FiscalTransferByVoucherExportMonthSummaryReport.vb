''' <summary>
''' Registers two calculated fields at initialization, then fills them for each fetched record with
''' display text built from the transfer, fiscal and export date values.
''' </summary>
Public Class FiscalTransferByVoucherExportMonthSummaryReport

  Private Sub FiscalTransferByVoucherExportMonthSummaryReport_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
    ' add fields to the field collection
    Me.Fields.Add("ReportYear")
    Me.Fields.Add("ExportYear")
  End Sub

  Private Sub FiscalTransferByVoucherExportMonthSummaryReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
    ' report month year
    Me.Fields("ReportYear").Value = Me.Fields("TransferMonthName").Value & ", " & Me.Fields("TransferYear").Value & " for FY " & Me.Fields("FiscalYear").Value
    ' Puts ExportMonth and a slash before ExportYear's current value, so month 3 yields "3/"
    ' followed by the year.
    Me.Fields("ExportYear").Value = Me.Fields("ExportMonth").Value & "/" & Me.Fields("ExportYear").Value
  End Sub

End Class
