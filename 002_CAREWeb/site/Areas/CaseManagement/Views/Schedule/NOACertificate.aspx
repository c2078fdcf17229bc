<%@ Page Title="Schedule NOACertificate" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Schedule", Model) %>
<% Html.RenderAction("List", "ScheduleNOACertificate", New With {.parentId = Model.ID}) %>
</asp:Content>
