<%@ Page Title="Provider children" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<% Html.RenderPartial("_ProviderChildren", ViewData("Children")) %>
<form data-call method="get" action="<%= Url.Action("Children_Detail", "Provider", New With {.id = Model.ID}) %>">
    <label>Children <select name="includeChildMode"><option value="2">All</option><option value="0">Active</option><option value="1">Inactive</option></select></label>
    <label>Schedules <select name="includeScheduleMode"><option value="2">All</option><option value="0">Active</option><option value="1">Inactive</option></select></label>
    <input type="submit" value="List" />
</form>
</asp:Content>
