<%@ Page Title="Schedule OtherRates" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Schedule", Model) %>
<% Html.RenderAction("List", "ScheduleOtherRate", New With {.parentId = Model.ID}) %>
</asp:Content>
