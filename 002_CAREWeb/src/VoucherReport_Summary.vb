''' <summary>
''' Section report that adds three computed fields when data is initialized and fills them for each
''' record as it is fetched. DataInitialize must register those fields before FetchData writes to
''' them. ReportStart sets the page breaks once per run from a report parameter. The group header's
''' Format handler switches between provider controls and family controls, based on the payee type.
''' </summary>
Public Class VoucherReport_Summary
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub VoucherReport_Summary_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("SortValueProviderID")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("PayeeTotalLabel")
    End Sub

    Private Sub VoucherReport_Summary_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' The sort value and provider ID are joined as text into one grouping key, so "A" and "12"
        ' become "A12".
        Me.Fields("SortValueProviderID").Value = Utilities.DefaultIfEmpty(Me.Fields("SortValue").Value, "").ToString() & Utilities.DefaultIfEmpty(Me.Fields("ProviderID").Value, "").ToString()
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("FirstName").Value, Me.Fields("LastName").Value, 1)
        Me.Fields("PayeeTotalLabel").Value = Utilities.DefaultIfEmpty(Me.Fields("Payee").Value, "") & " Total:"
    End Sub

    Private Sub VoucherReport_Summary_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' With breaks on, each batch footer starts a fresh page and each sort/provider group ends
        ' its page.
        If Me.Parameters("_ProviderPageBreak").Value Then
            Me.BatchIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
            Me.SortValueProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Else
            Me.BatchIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
            Me.SortValueProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
        End If
    End Sub

    Private Sub SortValueProviderIDHeader_Format(sender As Object, e As EventArgs) Handles SortValueProviderIDHeader.Format
        ' "Provider" hides the provider ID header, and "Family" shows the family ID in place of
        ' the provider and AP IDs. Any other value shows both the provider header and the provider
        ' fields.
        If Me.txtPaywho.Value = "Provider" Then
            Me.ProviderIDHeader.Visible = False
        Else
            Me.ProviderIDHeader.Visible = True
        End If
        If Me.txtPaywho.Value = "Family" Then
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

    Private Sub ReportFooter_Format(sender As Object, e As EventArgs) Handles ReportFooter.Format
        Me.PageHeader1.Visible = True
    End Sub
End Class
