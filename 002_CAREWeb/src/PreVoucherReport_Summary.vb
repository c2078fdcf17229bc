''' <summary>
''' Builds a payee summary report: it adds an unbound total-label field when data initializes, fills
''' that field for each fetched record, and when the _ProviderPageBreak parameter is set, forces a
''' page break after each payee footer. The payee header shows either family or provider fields,
''' chosen by the payee type.
''' </summary>
Public Class PreVoucherReport_Summary
    Private Sub PreVoucherReport_Summary_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' The field must exist before FetchData assigns it.
        Me.Fields.Add("PayeeTotalLabel")
    End Sub

    Private Sub PreVoucherReport_Summary_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' For example, the payee "Smith" gives "Smith Total:".
        Me.Fields("PayeeTotalLabel").Value = Me.Fields("Payee").Value & " Total:"
        If Parameters("_ProviderPageBreak").Value Then
            Me.PayeeIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        End If
    End Sub

    Private Sub PayeeIDHeader_Format(sender As Object, e As EventArgs) Handles PayeeIDHeader.Format
        ' Only the exact value "Family" hides the provider controls; any other value shows them.
        If txtPayWho.Value = "Family" Then
            txtPayeeFamilyID.Visible = True
            txtProviderID.Visible = False
            lblProviderAPID.Visible = False
            txtProviderAPID.Visible = False
            lblProviderType.Visible = False
            txtProviderType.Visible = False
        Else
            txtPayeeFamilyID.Visible = False
            txtProviderID.Visible = True
            lblProviderAPID.Visible = True
            txtProviderAPID.Visible = True
            lblProviderType.Visible = True
            txtProviderType.Visible = True
        End If
    End Sub
End Class
