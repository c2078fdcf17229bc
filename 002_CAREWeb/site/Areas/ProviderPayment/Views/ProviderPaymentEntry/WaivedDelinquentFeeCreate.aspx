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
</asp:Content>
