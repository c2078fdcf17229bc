<%@ Page Title="Update" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Update utilities</h2>
    <form data-call method="post" action="<%= Url.Action("UpdateFamilyFee") %>">
        <label for="EffectiveDate">Effective date</label> <%= Html.TextBox("EffectiveDate", Nothing, New Dictionary(Of String, Object) From {{"data-required", "data-required"}}) %> <input type="submit" value="Update family fees" />
    </form>
    <form data-call method="post" action="<%= Url.Action("UpdateIncludeInProjection") %>"><input type="submit" value="Update include in projection" /></form>
    <form data-call method="post" action="<%= Url.Action("UpdateIndependanceContractor") %>"><input type="submit" value="Update independent contractors" /></form>
</asp:Content>
