' When the report starts, it fills the child schedule subreport from a stored procedure filtered
' by this report's @criNOAID parameter, and hides Header5 when only the first page is requested.
Imports System.Data.SqlClient
Imports CAREData

Partial Public Class FamilyNOAReport_ZENROVEX_Default_Change
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub FamilyNOAReport_ZENROVEX_Default_Change_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim paramList As New List(Of SqlParameter)
        paramList.Add(New SqlParameter("@criNOAID", Me.Parameters.Item("@criNOAID").Value))

        Dim db As New DatabaseUtilities

        ' The subreport must be created before its DataSource and DataMember can be set.
        Me.SubNOAChildrenSchedule.Report = New FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule
        Me.SubNOAChildrenSchedule.Report.DataSource = db.ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", paramList.ToArray)
        ' Selects the DataSet table named "TableName" as the subreport's rows.
        Me.SubNOAChildrenSchedule.Report.DataMember = "TableName"

        If Parameters("_FirstPageOnly").Value Then
            Header5.Visible = False
        End If
    End Sub

End Class
