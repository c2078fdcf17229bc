<%@ Page Title="Family Fee Payment Receipt" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee Payment Receipt</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 FamilyID~0 ReceiptID~0 TransactionStartDate TransactionStopDate ReferenceNo UserID~0") %>
</asp:Content>
