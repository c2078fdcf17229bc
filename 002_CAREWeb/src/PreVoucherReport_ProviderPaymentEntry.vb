' Builds a provider payment pre-voucher report that keeps running totals in section Format events.
' Each invoice footer adds its amount to the payee's voucher subtotal and to the grand total. Each
' payee footer prints the subtotal and adds the grand total to the batch total. FetchData builds a
' child name and stores the current provider and child IDs for page-break decisions. Parameters
' pick the detail or summary layout and whether children break pages.
Imports System.Web

Partial Public Class PreVoucherReport_ProviderPaymentEntry
  Private InvoiceTotal As Decimal
  Private VoucherGrandTotal As Decimal
  Private SubVoucherTotal As Decimal
  Private BatchTotal As Decimal

  Private CurrPvID As Integer
  Private CurrChildID As Integer

  Public Sub New()
    InitializeComponent()
  End Sub

#Region " Code Written by Report Designer "
  Private Sub PreVoucherReport_ProviderPaymentEntry_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
    'add fields that are not in the data source
    Fields.Add("ChildName")

  End Sub

  Private Sub PreVoucherReport_ProviderPaymentEntry_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

    'set the value of ChildName
    Fields("ChildName").Value = Fields("FirstName").Value & " " & Fields("LastName").Value

    ' Read later by ChildIDFooter_Format, which compares these with PrevPvID and PrevChildID.
    CurrPvID = Fields("ProviderID").Value
    CurrChildID = Fields("ChildID").Value

  End Sub

#End Region

  Private Sub PayeeIDHeader_Format(sender As Object, e As EventArgs) Handles PayeeIDHeader.Format
    ' Resets the subtotal per payee so amounts from the previous payee are not carried over.
    SubVoucherTotal = 0

  End Sub

  Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
    ' Overwritten on every detail row, so GroupFooter4 gets txtPaymentSum from the last row
    ' formatted before it.
    InvoiceTotal = txtPaymentSum.Value

  End Sub

  Private Sub GroupFooter4_Format(sender As Object, e As EventArgs) Handles GroupFooter4.Format
    txtInvoiceTotal.Value = InvoiceTotal

    SubVoucherTotal += InvoiceTotal
    VoucherGrandTotal += InvoiceTotal
  End Sub

  Private Sub PayeeIDFooter_Format(sender As Object, e As EventArgs) Handles PayeeIDFooter.Format
    txtVoucherTotal.Value = SubVoucherTotal
    BatchTotal += VoucherGrandTotal

    ' Family payees show the family ID; every other payee shows the payee ID and the provider AP
    ' fields.
    If txtPayWho.Value = "Family" Then
      txtFamilyID.Visible = True
      txtPayeeID.Visible = False
      lblProviderAPID.Visible = False
      txtProviderAPID.Visible = False
    Else
      txtFamilyID.Visible = False
      txtPayeeID.Visible = True
      lblProviderAPID.Visible = True
      txtProviderAPID.Visible = True
    End If

  End Sub

  Private Sub PreVoucherReport_ProviderPaymentEntry_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
    GroupHeader4.Visible = Parameters("_DetailInvoice").Value
    Detail.Visible = Parameters("_DetailInvoice").Value
    ' Exactly one layout shows: the invoice header and detail sections, or the child header alone.
    ChildIDHeader.Visible = Not CBool(Parameters("_DetailInvoice").Value)

  End Sub

  Private Sub ChildIDFooter_Format(sender As Object, e As EventArgs) Handles ChildIDFooter.Format
    ' Breaks the page only when the parameter is set, the provider is unchanged and the child
    ' differs.
    If Parameters("_ChildrenPageBreak").Value And PrevPvID.Value = CurrPvID And PrevChildID.Value <> CurrChildID Then
      ChildIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
    Else
      ChildIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
    End If
  End Sub
End Class
