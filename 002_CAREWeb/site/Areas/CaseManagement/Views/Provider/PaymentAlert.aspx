<%@ Page Title="Provider PaymentAlert" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<p><a href="<%= Url.Action("Add", "ProviderPaymentAlert", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ProviderPaymentAlert", New With {.parentId = Model.ID}) %>
<form data-call method="get" action="<%= Url.Action("ListContentBySearchDates", "ProviderPaymentAlert", New With {.id = Nothing, .parentId = Nothing, .providerID = Model.ID}) %>">
    <label>From <input type="text" name="startDate" /></label> <label>to <input type="text" name="stopDate" /></label>
    <label>Inactive too <input type="checkbox" name="ShowInactive" value="1" /></label><input type="hidden" name="ShowInactive" value="0" /> <input type="submit" value="List by dates" />
</form>
<p><a href="<%= Url.Action("Add", "ProviderPaymentRMRAlert", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ProviderPaymentRMRAlert", New With {.parentId = Model.ID}) %>
<form method="get" action="<%= Url.Action("AddAlert", "ProviderPaymentRMRAlert", New With {.id = Nothing, .parentId = Nothing}) %>"><%= Html.Hidden("providerID", Model.ID) %>
    <label>Child ID <input type="text" name="childID" /></label> <label>From <input type="text" name="startDate" /></label> <label>to <input type="text" name="stopDate" /></label>
    <input type="submit" value="Add an RMR alert for the child" />
    <button type="submit" formaction="<%= Url.Action("ListAlert", "ProviderPaymentRMRAlert", New With {.id = Nothing, .parentId = Nothing}) %>">The child's RMR alerts page</button>
    <button type="submit" data-call formaction="<%= Url.Action("ListContentAlert", "ProviderPaymentRMRAlert", New With {.id = Nothing, .parentId = Nothing}) %>">The child's RMR alerts</button>
    <button type="submit" data-call formaction="<%= Url.Action("ListContentBySearchDates", "ProviderPaymentRMRAlert", New With {.id = Nothing, .parentId = Nothing}) %>">RMR alerts by dates</button>
</form>
</asp:Content>
