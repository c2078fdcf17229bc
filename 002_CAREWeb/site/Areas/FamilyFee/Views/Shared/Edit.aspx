<%@ Page Title="Edit fee line" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Edit fee line</h2>
    <%-- The line's key goes by the name its controller's Edit and Update take it (familyFeeEntryID ..., id). --%>
    <% Dim key As String = ViewContext.Controller.GetType().GetMethod("Edit").GetParameters()(0).Name %>
    <%= Html.ValidationSummary() %>
    <form method="post" action="<%= Url.Action("Update") %>">
        <input type="hidden" name="<%= key %>" value="<%= Model.ID %>" />
        <label>Start <input name="StartDate" value="<%= CDate(Model.StartDate).ToString("MM/dd/yyyy") %>" /></label>
        <label>Stop <input name="StopDate" value="<%= CDate(Model.StopDate).ToString("MM/dd/yyyy") %>" /></label>
        <label>Care time ID <input name="CareTimeID" value="<%= Model.CareTimeID %>" /></label>
        <label>Rate type ID <input name="RateTypeID" value="<%= Model.RateTypeID %>" /></label>
        <label>Program ID <input name="ProgramID_edit" value="<%= Model.ProgramID %>" /></label>
        <label>Provider ID <input name="ProviderID_edit" value="<%= Model.ProviderID %>" /></label>
        <label>Rate <input name="Rate" value="<%= CDec(Model.Rate).ToString("0.00") %>" /></label>
        <label>Units <input name="Units" value="<%= CDec(Model.Units).ToString("0.##") %>" /></label>
        <label>Total <input name="Total" value="<%= CDec(Model.Total).ToString("0.00") %>" /></label>
        <input type="submit" value="Save" />
    </form>
</asp:Content>
