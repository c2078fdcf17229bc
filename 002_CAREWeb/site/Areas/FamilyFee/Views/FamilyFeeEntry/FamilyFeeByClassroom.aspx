<%@ Page Title="Family Fees by Classroom" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fees by Classroom</h2>
    <%-- The calculated fees by classroom: the report's criteria, filled from the fee entry's. --%>
    <% Dim d = Function(k As String) If(ViewData(k) Is Nothing, "", CDate(ViewData(k)).ToString("MM/dd/yyyy")) %>
    <form method="post" action="<%= Url.Action("DisplayReport", "FamilyFeesByClassroomReport", New With {.Area = "Reports"}) %>">
        <% For Each k In {"DivisionID", "FamilyID", "ChildID", "ProviderID", "ProgramID", "SpecialistID", "DataSource", "PreviouslyBilled"} %>
        <label><%= k %> <input name="<%= k %>" value="<%= ViewData(k) %>" /></label>
        <% Next %>
        <label>Start <input name="StartDate" id="StartDate_FFClassroom" value="<%= d("StartDate") %>" /></label> <label>Stop <input name="StopDate" id="StopDate_FFClassroom" value="<%= d("StopDate") %>" /></label>
        <input type="hidden" name="UserName" value="<%= ViewData("UserName") %>" />
        <input type="submit" value="Print" />
    </form>
</asp:Content>
