<%@ Page Title="Week days" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <p>Weekly hours: <%= Html.Encode(ViewData("WeeklyHours")) %></p>
    <p><% For Each dayName In {"Sun", "Mon", "Tue", "Wed", "Thu", "Fri", "Sat"} %><label><%= Html.CheckBox(dayName & CStr(ViewData("Counter")), CBool(If(ViewData(dayName), False))) %> <%= dayName %></label> <% Next %></p>
</asp:Content>
