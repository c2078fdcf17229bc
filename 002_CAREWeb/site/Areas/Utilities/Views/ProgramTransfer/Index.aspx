<%@ Page Title="Program transfer" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Program transfer</h2>
    <p>The programs to move, original to new: <%= Html.ActionLink("Add a pair", "Add") %></p>
    <% Html.RenderAction("ListContent") %>
    <form data-call method="post" action="<%= Url.Action("Transfer") %>">
        <label for="EffectiveDate">Effective date</label> <%= Html.TextBox("EffectiveDate", Nothing, New With {.data_required = "data-required"}) %>
        <label for="IncludeFuture">Include future records</label> <select id="IncludeFuture" name="IncludeFuture"><option value="false">No</option><option value="true">Yes</option></select>
        <input type="submit" value="Transfer" />
    </form>
</asp:Content>
