<%@ Page Title="Provider DirectDeposit" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<p><a href="<%= Url.Action("Add", "ProviderDirectDepositNotification", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ProviderDirectDepositNotification", New With {.parentId = Model.ID}) %>
<form data-call method="get" action="<%= Url.Action("ListSummaryContent", "ProviderDirectDepositNotification", New With {.id = Nothing, .parentId = Model.ID}) %>"><input type="submit" value="Summary" /></form>
<form data-call method="get" action="<%= Url.Action("ListContentBySearchDates", "ProviderDirectDepositNotification", New With {.id = Nothing, .providerID = Model.ID}) %>">
    <label>From <input type="text" name="startDate" /></label> <label>to <input type="text" name="stopDate" /></label>
    <label>Inactive too <input type="checkbox" name="ShowInactive" value="1" /></label><input type="hidden" name="ShowInactive" value="0" /> <input type="submit" value="List by dates" />
</form>
</asp:Content>
