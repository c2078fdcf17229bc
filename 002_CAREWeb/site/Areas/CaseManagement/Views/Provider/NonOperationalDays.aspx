<%@ Page Title="Provider NonOperationalDays" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<p><a href="<%= Url.Action("Add", "ProviderNonOperationalDay", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ProviderNonOperationalDay", New With {.parentId = Model.ID}) %>
<form method="get" action="<%= Url.Action("ListBySearchQuery", "ProviderNonOperationalDay", New With {.id = Nothing, .parentId = Model.ID}) %>"><label for="query">Search (date,description)</label> <input type="text" id="query" name="query" /> <input type="submit" value="Search" />
    <button type="submit" data-call formaction="<%= Url.Action("NonOpDaysListContentBySearchQuery", "ProviderNonOperationalDay", New With {.id = Nothing, .parentId = Model.ID}) %>">Search here</button></form>
<form data-call method="get" action="<%= Url.Action("NonOpDaysListContent", "ProviderNonOperationalDay", New With {.id = Nothing, .parentId = Model.ID}) %>"><input type="submit" value="Summary" /></form>
<form data-call method="get" action="<%= Url.Action("CopyHolidaysPreview", "ProviderNonOperationalDay", New With {.id = Nothing, .parentId = Model.ID}) %>"><input type="submit" value="Copy the agency's holidays" /></form>
<form data-call method="get" action="<%= Url.Action("HolidaySelector", "ProviderNonOperationalDay", New With {.id = Nothing, .parentId = Nothing, .ProviderID = Model.ID}) %>"><input type="submit" value="Copy federal holidays" /></form>
</asp:Content>
