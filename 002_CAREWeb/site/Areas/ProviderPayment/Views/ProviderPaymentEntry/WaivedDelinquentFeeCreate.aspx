<%@ Page Title="Waived delinquent fee" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Waived delinquent fee</h2>
    <p><%= Html.Encode(ViewData("ChildName")) %> at <%= Html.Encode(ViewData("ProviderName")) %></p>
    <form data-call method="post" action="<%= Url.Action("CreateWaivedDelinquentFee") %>">
        <% For Each key In {"ChildID", "ProviderID", "StartDate", "StopDate", "PaymentTypeID"} %>
        <input type="hidden" name="<%= key %>" value="<%= Html.AttributeEncode(ViewData(key)) %>" />
        <% Next %>
        <input type="submit" value="Create" />
    </form>
    <h3>A waived or delinquent fee line</h3>
    <form data-call method="post" action="<%= Url.Action("UpdateWaivedDelinquentFee") %>">
        <label>Line <input type="text" name="id" /></label> <label>Care time <input type="text" name="CareTimeID" /></label> <label>Rate type <input type="text" name="RateTypeID" /></label>
        <label>Amount <input type="text" name="Amount" /></label>
        <label>Waived or delinquent <select name="WaivedDelinquentFee"><option value="1">Waived</option><option value="2">Delinquent</option></select></label>
        <input type="submit" value="Update" />
    </form>
    <form data-call method="post" action="<%= Url.Action("DeleteWaivedDelinquentFee") %>"><label>Line <input type="text" name="id" /></label><input type="submit" value="Delete" /></form>
</asp:Content>
