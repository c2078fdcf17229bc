<%@ Page Title="Documentation" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Developer documentation</h2>
    <ul>
        <li><%= Html.ActionLink("Icon reference", "IconReference") %></li>
        <li><%= Html.ActionLink("CSS classes reference", "CssClassesReference") %></li>
        <li><%= Html.ActionLink("JavaScript library reference", "JsLibraryReference") %></li>
        <li><%= Html.ActionLink("UI helper reference", "UIHelperReference") %></li>
        <li><%= Html.ActionLink("JavaScript reference (PDF)", "CAREdotNetJSRefPDF") %></li>
        <li><%= Html.ActionLink("Required software (PDF)", "CAREdotNetRequiredSoftwarePDF") %></li>
        <li><%= Html.ActionLink("Editable list (PDF)", "EditableListPDF") %></li>
        <li><%= Html.ActionLink("Initial checkout (PDF)", "InitialCheckoutPDF") %></li>
        <li><%= Html.ActionLink("jQuery cheat sheet (PDF)", "JqueryCheatSheetPDF") %></li>
    </ul>
</asp:Content>
