<%@ Page Title="Report Header" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CCB-18 Header <%= Html.Encode(ViewData("DivisionName")) %></h2>
    <p><%= Html.Encode(ViewData("ErrorSummary")) %></p>
    <% Dim division = If(ViewData("DivisionID"), If(ViewContext.RouteData.Values("id"), Request.QueryString("id"))) %>
    <form method="post" action="<%= Url.Action("SaveHeader", New With {.id = division}) %>">
        <input type="hidden" name="DivisionID" value="<%= Html.AttributeEncode(division) %>" />
        <% For Each name In "ContactPerson PhoneNumber Extension Title EMail SupervisorContactPerson SupervisorPhoneNumber SupervisorExtension SupervisorTitle SupervisorEMail Comments".Split(" "c) %>
        <p><label for="<%= name %>"><%= name %></label>
            <input type="text" id="<%= name %>" name="<%= name %>" value="<%= Html.AttributeEncode(If(Model Is Nothing, Nothing, DataBinder.Eval(Model, name))) %>" /></p>
        <% Next %>
        <input type="submit" value="Save" />
    </form>
</asp:Content>
