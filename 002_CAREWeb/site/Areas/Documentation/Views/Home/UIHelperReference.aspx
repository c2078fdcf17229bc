<%@ Page Title="UI helper reference" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>UI helper reference</h2>
    <p>The HtmlHelper extensions of CAREWeb.UIHelperExtension, as they render:</p>
    <table>
        <tr><td>UI_TextBox("Example", "value")</td><td><%= Html.UI_TextBox("Example", "value") %></td></tr>
        <tr><td>UI_TextArea("ExampleArea", "value", 3, 30)</td><td><%= Html.UI_TextArea("ExampleArea", "value", 3, 30) %></td></tr>
    </table>
    <p><%= Html.ActionLink("Documentation", "Index") %></p>
</asp:Content>
