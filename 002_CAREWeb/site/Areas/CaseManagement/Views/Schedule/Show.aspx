<%@ Page Title="Schedule" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Schedule", Model) %>
<% If ViewData("NOATemplateCount") IsNot Nothing AndAlso CInt(ViewData("NOATemplateCount")) > 0 Then %>
<p>NOA templates to generate: <%= ViewData("NOATemplateCount") %> (effective <%= ViewData("EffectiveDate") %>)</p>
<% End If %>
<form method="post" action="<%= Url.Action("Update", "Schedule", New With {.id = Model.ID}) %>">
    <% Html.RenderPartial("_ScheduleFields", Model) %>
    <input type="submit" value="Save" />
</form>
<form data-call method="post" action="<%= Url.Action("Delete", "Schedule", New With {.id = Model.ID}) %>"><input type="submit" value="Delete" /></form>
</asp:Content>
