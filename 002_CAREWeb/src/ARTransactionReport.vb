' Builds an ActiveReports section report of AR ledger transactions grouped by family and,
' optionally, by program or provider. ReportStart runs first: it sorts the report parameters by
' their first character, fills a totals-by-program subreport from a stored procedure, and sets
' group visibility and page breaks. DataInitialize declares calculated fields, and FetchData fills
' them for each record. Detail_Format then shows or hides controls for each row based on its
' transaction type code.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports CAREData


Public Class ARTransactionReport
    ''' <summary>
    ''' Filled in ReportStart with the "_"-prefixed report parameters; as a field it outlives that
    ''' method.
    ''' </summary>
    Dim addParams As New List(Of SqlClient.SqlParameter)

    Private Sub ARTransactionReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These are calculated fields, so they must exist before FetchData assigns their values
        ' record by record.
        Me.Fields.Add("TestValue")
        Me.Fields.Add("ProgramGroupIDLabel")
        Me.Fields.Add("ProgramGroupIDName")
    End Sub

    Private Sub ARTransactionReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' A SortByProgram value of 1 gives "Program:" with ProgramName; any other value, such as
        ' 0, gives "Provider:" with ProviderName. IIf evaluates both branches, so ProgramName and
        ' ProviderName are read for every record.
        Me.Fields("ProgramGroupIDLabel").Value = IIf(Me.Fields("SortByProgram").Value = 1, "Program:", "Provider:")
        Me.Fields("ProgramGroupIDName").Value = IIf(Me.Fields("SortByProgram").Value = 1, Me.Fields("ProgramName").Value, Me.Fields("ProviderName").Value)
    End Sub
    Private Sub ARTransactionReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim spParams As New List(Of SqlClient.SqlParameter)
        Dim ARTransactionReportSubDataSet As DataSet
        Dim ARTransactionReport_TotalByProgramSection As ARTransactionReport_TotalByProgram

        ' Routing is by first character: "@criSortByProgram" goes to spParams and
        ' "_ShowTotalPaymentsByProgram" to addParams, while keys starting with anything else are
        ' dropped. Each value passes through FixDataType with its declared type, then
        ' DefaultIfEmpty with DBNull.Value as the fallback.
        For Each item In Me.Parameters
            If Left(item.Key, 1) = "@" Then
                spParams.Add(New SqlClient.SqlParameter(item.Key, DefaultIfEmpty(FixDataType(item.Value, item.Type), DBNull.Value)))
            ElseIf Left(item.Key, 1) = "_" Then
                addParams.Add(New SqlClient.SqlParameter(item.Key, DefaultIfEmpty(FixDataType(item.Value, item.Type), DBNull.Value)))
            End If
        Next

        ' The subreport query receives exactly the "@" parameters collected above.
        ARTransactionReportSubDataSet = New DatabaseUtilities().ExecuteProcedureReturnDataSet("srptARLedgerTransaction_TotalByPrograms", spParams.ToArray())
        ARTransactionReport_TotalByProgramSection = New ARTransactionReport_TotalByProgram()
        ARTransactionReport_TotalByProgramSection.DataSource = ARTransactionReportSubDataSet
        ARTransactionReport_TotalByProgramSection.DataMember = "TableName"
        Me.ARTransactionReport_TotalByProgram.Report = ARTransactionReport_TotalByProgramSection
        ARTransactionReport_TotalByProgram.Visible = Me.Parameters("_ShowTotalPaymentsByProgram").Value

        If Me.Parameters("_PageBreakBetweenFamilies").Value = True Then
            FamilyIDFooter.NewPage = SectionReportModel.NewPage.After
        Else
            FamilyIDFooter.NewPage = SectionReportModel.NewPage.None
        End If

        ' A value of 0 hides the program group header and footer and removes the break after the
        ' footer. Any other value shows both and starts a new page after each group.
        If Me.Parameters("@criSortByProgram").Value = 0 Then
            ProgramGroupIDHeader.Visible = False
            ProgramGroupIDFooter.Visible = False
            ProgramGroupIDFooter.NewPage = SectionReportModel.NewPage.None
        Else
            ProgramGroupIDHeader.Visible = True
            ProgramGroupIDFooter.Visible = True
            ProgramGroupIDFooter.NewPage = SectionReportModel.NewPage.After
        End If

    End Sub

    ''' <summary>
    ''' Only type "01" shows the child name. Every other code, "02" and "03" included, shows the
    ''' description alone.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Select Case txtTransactionTypeCode.Value
            Case "01"
                ' The description shows only when both dates are Nothing; if either date is
                ' present, the From/To range is shown instead.
                If IsNothing(txtStartDate.Value) And IsNothing(txtStopDate.Value) Then
                    txtDescription.Visible = True
                    txtStartDate.Visible = False
                    txtStopDate.Visible = False
                    lblFrom.Visible = False
                    lblTo.Visible = False
                Else
                    txtDescription.Visible = False
                    txtStartDate.Visible = True
                    txtStopDate.Visible = True
                    lblFrom.Visible = True
                    lblTo.Visible = True
                End If
                txtChildName.Visible = True
            Case "02"
                txtDescription.Visible = True
                txtStartDate.Visible = False
                txtStopDate.Visible = False
                lblFrom.Visible = False
                lblTo.Visible = False
                txtChildName.Visible = False
            Case "03"
                txtDescription.Visible = True
                txtStartDate.Visible = False
                txtStopDate.Visible = False
                lblFrom.Visible = False
                lblTo.Visible = False
                txtChildName.Visible = False
            Case Else
                txtDescription.Visible = True
                txtStartDate.Visible = False
                txtStopDate.Visible = False
                lblFrom.Visible = False
                lblTo.Visible = False
                txtChildName.Visible = False
        End Select
    End Sub
End Class
