' A voucher report that adds five calculated fields before data loads and fills them for each
' record from the record's columns. A report parameter switches page breaks around the batch and
' provider footers when the report starts. Each provider-group header shows or hides ID sections
' according to the txtPayWho value. The report footer turns the page header back on.
Partial Public Class VoucherReport_DetailSummary

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Registering the calculated fields here lets FetchData assign their values for each record.
    ''' </summary>
    Private Sub VoucherReport_DetailSummary_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        Me.Fields.Add("SortValueProviderID")
        Me.Fields.Add("ScheduleIDProgramIDCareTimePaymentTypeRate")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("ChildTotalLabel")
        Me.Fields.Add("PayeeTotalLabel")
    End Sub

    Private Sub VoucherReport_DetailSummary_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData
        ' Joins the values as text with no separator, so SortValue "B" and ProviderID 7 give "B7".
        Me.Fields("SortValueProviderID").Value = Me.Fields("SortValue").Value.ToString & Me.Fields("ProviderID").Value.ToString
        Me.Fields("ScheduleIDProgramIDCareTimePaymentTypeRate").Value = Me.Fields("ScheduleID").Value.ToString & Me.Fields("ProgramID").Value.ToString & Me.Fields("CareTime").Value & Me.Fields("PaymentType").Value & Me.Fields("Rate").Value.ToString
        Me.Fields("ChildName").Value = Utilities.FixName(Fields("FirstName").Value, Fields("LastName").Value, 1)
        ' Whatever ChildName holds gets " Total:" appended, so "X" becomes "X Total:".
        Me.Fields("ChildTotalLabel").Value = Me.Fields("ChildName").Value & " Total:"
        Me.Fields("PayeeTotalLabel").Value = Me.Fields("Payee").Value & " Total:"
    End Sub

    Private Sub VoucherReport_DetailSummary_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' When the parameter is true, a page starts before the batch inner footer and after each
        ' provider footer. Otherwise neither footer forces a page break.
        If CBool(Me.Parameters("_ProviderPageBreak").Value) = True Then
            Me.BatchIDInnerFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
            Me.SortValueProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Else
            Me.BatchIDInnerFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
            Me.SortValueProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
        End If
    End Sub

    Private Sub SortValueProviderIDHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles SortValueProviderIDHeader.Format
        ' Only the exact value "Provider" hides ProviderIDHeader.
        If Me.txtPayWho.Value = "Provider" Then
            Me.ProviderIDHeader.Visible = False
        Else
            Me.ProviderIDHeader.Visible = True
        End If
        ' Only "Family" shows the family ID and hides the provider ID fields. Any other value,
        ' including "Provider", shows the provider fields instead.
        If Me.txtPayWho.Value = "Family" Then
            Me.txtFamilyID.Visible = True
            Me.txtProviderID.Visible = False
            Me.lblProviderAPID.Visible = False
            Me.txtProviderAPID.Visible = False
        Else
            Me.txtFamilyID.Visible = False
            Me.txtProviderID.Visible = True
            Me.lblProviderAPID.Visible = True
            Me.txtProviderAPID.Visible = True
        End If
    End Sub

    Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.Format
        Me.PageHeader.Visible = True
    End Sub

End Class
