<%@ Page Title="Food Program Eligibility Header" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Food Program Eligibility Header</h2>
    <form method="post" action="<%= Url.Action("SaveHeader", New With {.id = 0}) %>">
        <p><label for="AgencyName">AgencyName</label> <input type="text" id="AgencyName" name="AgencyName" value="<%= Html.AttributeEncode(ViewData("AgencyName")) %>" /></p>
        <input type="submit" value="Save" />
    </form>
</asp:Content>
