<%@ Page Title="New Fee Entry" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>New Fee Entry</h2>
    <%-- A fee line entered by hand for a family (Create), by user <%= ViewData("UserID") %>. --%>
    <form method="post" action="<%= Url.Action("Create") %>">
        <label>Family ID <input name="familyID" id="FamilyID_subform" /></label>
        <label>Child <select name="ChildID" id="ChildID_subform" data-fill="<%= Url.Action("GetFamilyChildren") %>" data-get data-key="children" data-on="familyID"><option value=""></option></select></label>
        <% For Each f In {"ProgramID", "ProviderID", "StartDate", "StopDate", "CareTimeID", "RateTypeID", "Rate", "Units", "Total"} %>
        <label><%= f %> <input name="<%= f %>" id="<%= f %>_subform" /></label>
        <% Next %>
        <input type="submit" value="Add" />
    </form>
</asp:Content>
