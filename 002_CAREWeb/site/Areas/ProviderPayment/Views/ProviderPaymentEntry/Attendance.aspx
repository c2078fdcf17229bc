<%@ Page Title="Attendance" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.AttendanceHistoryDisplay))" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Attendance</h2>
    <% Html.RenderPartial("_Att_Detail", Model) %>
    <form data-call method="post" action="<%= Url.Action("CalculatePayment") %>">
        <input type="hidden" name="childID" value="<%= ViewData("ChildID") %>" /><input type="hidden" name="providerID" value="<%= ViewData("ProviderID") %>" />
        <input type="hidden" name="startDate" value="<%= ViewData("StartDate") %>" /><input type="hidden" name="stopDate" value="<%= ViewData("StopDate") %>" />
        <input type="hidden" name="PaymentSource" value="2" />
        <input type="submit" value="Calculate from this attendance" />
    </form>
</asp:Content>
