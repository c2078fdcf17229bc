<%@ Page Title="Family Intake" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Intake</h2>
    <form method="get" action="<%= Url.Action("Criteria") %>">
        <p><label for="id">FamilyID</label> <input type="text" id="id" name="id" /></p>
        <input type="submit" value="Next" />
    </form>
</asp:Content>
