<%@ Page Title="Service need schedule" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.FamilyServiceNeedSchedule)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Service need schedule</h2>
    <% Html.RenderPartial("_NeedScheduleForm", Model) %>
</asp:Content>
