<%@ Page Title="Child absences" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Child absences</h2>
    <p>Child <%= ViewData("ChildID") %>, <%= Html.Encode(ViewData("StartDate")) %> to <%= Html.Encode(ViewData("StopDate")) %>:
       <%= Html.ActionLink("absence days", "GetChildAbsenceCount", New With {.childID = ViewData("ChildID"), .startDate = ViewData("StartDate"), .stopDate = ViewData("StopDate")}) %></p>
</asp:Content>
