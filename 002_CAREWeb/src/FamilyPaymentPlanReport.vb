' Prints a family payment plan with its detail rows in a subreport. When the report starts, it
' runs a stored procedure keyed by the payment plan queue parameter and hands the resulting
' DataSet to that subreport. As each record is fetched, it loads the logo from the record's Image
' bytes.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Data.SqlClient
Imports CAREData

Public Class FamilyPaymentPlanReport
    Private Sub FamilyPaymentPlanReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
    End Sub
    Private Sub FamilyPaymentPlanReport_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        If Fields("Image") IsNot Nothing Then
            If Not Fields("Image").Value Is DBNull.Value And Fields("Image").Value IsNot Nothing Then
                Dim img As System.Drawing.Image
                Dim imageData As Byte() = CType(Fields("Image").Value, Byte())
                ' Arrays of zero or one byte are skipped, so the logo keeps whatever image it
                ' already held.
                If imageData.Length > 1 Then
                    img = System.Drawing.Image.FromStream(New System.IO.MemoryStream(imageData))
                    LogoImage.Image = img
                End If
            End If
        End If
    End Sub

    Private Sub FamilyPaymentPlanReport_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        Dim qryParams = New List(Of SqlParameter)
        ' The report parameter must be set before the report runs, since its value becomes the
        ' procedure's only argument.
        qryParams.Add(New SqlParameter("@criPaymentPlanQueueID", Parameters("@criPaymentPlanQueueID").Value))
        Dim util As New DatabaseUtilities
        Dim DS As DataSet = util.ExecuteProcedureReturnDataSet("srptFamilyPaymentPlanQueue", qryParams.ToArray())
        ' Binding happens in ReportStart, so the subreport has its data before any section
        ' formats.
        PaymentPlanReport_Detail.Report = New FamilyPaymentPlanReport_Detail With {
            .DataSource = DS,
            .DataMember = "TableName"}
    End Sub
    Private Sub GroupFooter1_Format(sender As Object, e As EventArgs) Handles GroupFooter1.Format

    End Sub
End Class
