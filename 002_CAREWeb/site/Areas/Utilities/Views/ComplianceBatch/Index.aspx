<%@ Page Title="Compliance task batch" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Compliance task batch</h2>
    <form data-call method="post" action="<%= Url.Action("CreateBatch") %>">
        <p><label for="DivisionID">Division ID</label> <%= Html.TextBox("DivisionID") %>
           <label for="ComplianceTaskID">Compliance task ID</label> <%= Html.TextBox("ComplianceTaskID") %>
           <label for="ComplianceTypeID">Compliance type ID</label> <%= Html.TextBox("ComplianceTypeID") %></p>
        <p><label for="DueDate">Due date</label> <%= Html.TextBox("DueDate") %>
           <label for="EffectiveDate">Term./denied date</label> <%= Html.TextBox("EffectiveDate") %>
           <label for="TermDenied">Terminated or denied families</label> <select id="TermDenied" name="TermDenied"><option value="0">No</option><option value="1">Yes</option></select></p>
        <p><label for="SpecialistID">Specialist ID</label> <%= Html.TextBox("SpecialistID") %>
           <label for="SpecialistAssignedID">Assign to the family's specialist</label> <select id="SpecialistAssignedID" name="SpecialistAssignedID"><option value="1">Yes</option><option value="0">No</option></select></p>
        <p><label for="ScheduleDateFrom">Schedules starting from</label> <%= Html.TextBox("ScheduleDateFrom") %>
           <label for="ScheduleDateTo">to</label> <%= Html.TextBox("ScheduleDateTo") %>
           <label for="ProviderID">Provider ID</label> <%= Html.TextBox("ProviderID") %>
           <label for="ProviderTypeID">Provider type ID</label> <%= Html.TextBox("ProviderTypeID") %></p>
        <input type="submit" value="Create batch" />
    </form>
</asp:Content>
