<%@ Page Title="New child" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>New child<%= If(ViewData("FamilyName") Is Nothing, "", " of family " & Html.Encode(ViewData("FamilyName"))) %></h2>
<form method="post" action="<%= Url.Action("Create", "Child") %>"<% Html.RenderPartial("_ChildChecks", 0) %>>
    <label for="familyID">Family ID</label> <%= Html.TextBox("familyID", If(ViewData("FamilyID"), Model.FamilyID)) %>
    <% Html.RenderPartial("_ChildFields", Model) %>
    <input type="submit" value="Save" />
</form>
</asp:Content>
