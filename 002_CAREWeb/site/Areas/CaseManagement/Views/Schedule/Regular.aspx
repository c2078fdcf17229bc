<%@ Page Title="Schedule Regular" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Schedule", Model) %>
<% Html.RenderAction("List", "ScheduleEnrollment", New With {.parentId = Model.ID, .ScheduleDetailView = 0, .paymentTypeCode = "01"}) %>
</asp:Content>
