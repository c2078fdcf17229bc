' Event handlers for an ActiveReports section report that lists vouchers. DataInitialize registers
' four calculated fields, and FetchData fills them for each record from the SortValue, ProviderID,
' FirstName, LastName and Payee fields. ReportStart reads the _ProviderPageBreak parameter once
' and sets the page breaks on two footers. The group header's Format switches between family and
' provider controls based on txtPayWho.
Partial Public Class VoucherReport_Detail

    Private Sub VoucherReport_Detail_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        Fields.Add("SortValueProviderID")
        Fields.Add("ChildName")
        Fields.Add("ChildTotalLabel")
        Fields.Add("PayeeTotalLabel")

    End Sub 'VoucherReport_Detail_DataInitialize


    Private Sub VoucherReport_Detail_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        ' The two values are joined with no separator, so SortValue "1" with ProviderID "23" and
        ' SortValue "12" with ProviderID "3" both give "123".
        Fields("SortValueProviderID").Value = Fields("SortValue").Value.ToString & Fields("ProviderID").Value.ToString

        Fields("ChildName").Value = Utilities.FixName(Fields("FirstName").Value, Fields("LastName").Value, 1)

        ' This reads the ChildName value set just above, so it must stay after that assignment.
        Fields("ChildTotalLabel").Value = Fields("ChildName").Value & " Total:"

        Fields("PayeeTotalLabel").Value = Fields("Payee").Value & " Total:"


    End Sub


    Private Sub VoucherReport_Detail_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        If CBool(Parameters("_ProviderPageBreak").Value) Then
            BatchIDInnerFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
            SortValueProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Else
            BatchIDInnerFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
            SortValueProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
        End If

    End Sub 'VoucherReport_Detail_ReportStart


    Private Sub SortValueProviderIDHeader_Format(sender As Object, e As EventArgs) Handles SortValueProviderIDHeader.Format

        ' Only "Provider" hides this header; any other value, including "Family", shows it.
        If txtPayWho.Value = "Provider" Then
            ProviderIDHeader.Visible = False
        Else
            ProviderIDHeader.Visible = True
        End If

        ' Only an exact "Family" shows the family ID; every other value shows the provider
        ' controls.
        If txtPayWho.Value = "Family" Then
            txtFamilyID.Visible = True
            txtProviderID.Visible = False
            lblProviderAPID.Visible = False
            txtProviderAPID.Visible = False
        Else
            txtFamilyID.Visible = False
            txtProviderID.Visible = True
            lblProviderAPID.Visible = True
            txtProviderAPID.Visible = True
        End If


    End Sub


    Private Sub ReportFooter_Format(sender As Object, e As EventArgs) Handles ReportFooter.Format
        PageHeader.Visible = True


    End Sub


End Class
