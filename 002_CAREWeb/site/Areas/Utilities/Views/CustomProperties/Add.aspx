<%@ Page Title="Add property" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.ObjectControlProperty)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Add property</h2>
    <%-- A form for each property, so that the rule on the value names the input that Create reads for that property. --%>
    <% For Each p As CAREData.Property In If(ViewData("Properties"), New List(Of CAREData.Property)) %>
    <form method="post" action="<%= Url.Action("Create", New With {.ObjectControlID = ViewData("ObjectControlID")}) %>">
        <% Dim fields = New ViewDataDictionary(ViewData) : fields("Properties") = {p} : Html.RenderPartial("_Fields", Model, fields) %>
        <input type="submit" value="Add" />
    </form>
    <% Next %>
</asp:Content>
