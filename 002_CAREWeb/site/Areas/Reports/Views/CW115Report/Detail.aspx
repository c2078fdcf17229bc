<%@ Page Title="CW-115 Detail Listing" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CW-115 Detail Listing</h2>
    <%-- The criteria posted to DetailListing come back as hidden fields; the boxes to list are ticked here. --%>
    <% For Each action In {"DisplayDetailReport", "ExportDetailReport"} %>
    <form method="post" action="<%= Url.Action(action) %>" target="_blank">
    <% For Each key In {"DivisionID", "StartDate", "StopDate", "DataSource", "ControlNumberCurrentPeriodFrom", "ControlNumberCurrentPeriodTo", "ControlNumberPriorPeriodFrom", "ControlNumberPriorPeriodTo", "TwoParent", "ReportVersion", "InitialRevised"} %>
    <input type="hidden" name="<%= key %>" value="<%= Html.AttributeEncode(ViewData(key)) %>" />
    <% Next %>
    <% For box = 1 To 12 %><label><input type="checkbox" name="DetailCheck<%= box %>" value="true" /> Box <%= box %></label> <% Next %>
    <p><label><input type="checkbox" name="ischckShowCriteria" value="true" /> Show criteria</label></p>
    <input type="submit" value="<%= If(action = "ExportDetailReport", "Export", "View report") %>" />
    </form>
    <% Next %>
</asp:Content>
