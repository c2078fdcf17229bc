<%@ Page Title="Family Fee Queue" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee Queue</h2>
    <p>Accounting closing date: <%= Html.Encode(ViewData("AccountClosingDate"))%></p>
    <% Html.RenderPartial("_Criteria") %>
    <p><button type="button" onclick="show('ShowDetail')">Show</button> <button type="button" onclick="act('Submit')">Post</button>
       <button type="button" onclick="act('Clear')">Delete the filtered set</button>
       <% If ViewData("FFHistoryRights") IsNot Nothing AndAlso ViewData("FFHistoryRights").CanView Then %><%= Html.ActionLink("Fee history", "Index", "FamilyFeeHistory")%><% End If %></p>
</asp:Content>
