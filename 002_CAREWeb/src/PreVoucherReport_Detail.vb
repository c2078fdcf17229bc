' Builds per-record "Total:" labels from the child and payee names and switches the payee header
' between a family layout and a provider layout; fields registered in DataInitialize are filled in
' FetchData.
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class PreVoucherReport_Detail

    Private Sub PreVoucherReport_Detail_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' These calculated fields must exist before FetchData assigns them for each record.
        Me.Fields.Add("ChildTotalLabel")
        Me.Fields.Add("PayeeTotalLabel")

    End Sub

    Private Sub PreVoucherReport_Detail_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("ChildTotalLabel").Value = Me.Fields("ChildName").Value & " Total:"
        Me.Fields("PayeeTotalLabel").Value = Me.Fields("Payee").Value & " Total:"

        ' NewPage is only ever set here, never reset.
        If Me.Parameters("_ProviderPageBreak").Value Then
            PayeeIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        End If
    End Sub
    Private Sub PayeeIDHeader_Format(sender As Object, e As EventArgs) Handles PayeeIDHeader.Format

        ' Any value other than exactly "Family" shows the provider fields instead.
        If txtPayWho.Value = "Family" Then
            txtPayeeFamilyId.Visible = True

            txtProviderId.Visible = False
            lblProviderAPID.Visible = False
            txtProviderAPID.Visible = False
            lblProviderType.Visible = False
            txtProviderType.Visible = False
        Else
            txtPayeeFamilyId.Visible = False

            txtProviderId.Visible = True
            lblProviderAPID.Visible = True
            txtProviderAPID.Visible = True
            lblProviderType.Visible = True
            txtProviderType.Visible = True
        End If
    End Sub

End Class
