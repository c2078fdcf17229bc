<%@ Page Title="Family Fee History" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee History</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID FamilyID ChildID ProviderID ProgramGroupID ProgramID TransactionTypeID ServiceDateFrom ServiceDateTo BatchNumberFrom BatchNumberTo InvoiceNumberFrom InvoiceNumberTo InvoiceDateFrom InvoiceDateTo Void=false:No|true:Yes DataSource=false:Current|true:Archive ExcludeCreditBalances? isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
