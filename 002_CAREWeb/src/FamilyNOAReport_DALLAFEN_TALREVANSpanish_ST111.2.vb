' Fills the children subreport when the report starts. It runs a stored procedure filtered by the
' report's "@criNOAID" parameter and binds the returned DataSet to SubReport1 through a new
' children report. When "_FirstPageOnly" is true, GroupFooter1 is hidden.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Document
Imports System.Drawing.Printing
Imports CAREData

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST111_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        '------------------------------------------------
        'Fill the children
        '------------------------------------------------
        Dim params As New List(Of System.Data.SqlClient.SqlParameter)

        params.Add(New System.Data.SqlClient.SqlParameter("@criNOAID", Me.Parameters("@criNOAID").Value))
        Dim ds As DataSet = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptFamilyNOA_TALREVAN_ST111_Children", params.ToArray)

        ' A new children report is built on each ReportStart, so every run binds only this
        ' procedure's results.
        Me.SubReport1.Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST111_Children
        Me.SubReport1.Report.DataSource = ds
        ' DataMember selects which table of ds the subreport reads.
        Me.SubReport1.Report.DataMember = "TableName"

        '---------------------------------------------------
        'Suppress the child footer if we just want page 1
        '---------------------------------------------------
        If CBool(Me.Parameters("_FirstPageOnly").Value) = True Then
            ' This keeps the child footer from printing when only page one is wanted.
            Me.GroupFooter1.Visible = False
        End If


    End Sub

End Class
