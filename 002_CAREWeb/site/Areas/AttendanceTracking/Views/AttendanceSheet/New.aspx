<%@ Page Title="New Attendance Sheet" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>New Attendance Sheet</h2>
    <%-- CreateAttendanceSheet answers with the new sheet's ID; the child's provider is filled in (ChildProviderInfo). --%>
    <form data-call method="post" action="<%= Url.Action("CreateAttendanceSheet") %>">
        <input type="hidden" name="UserID" value="<%= ViewData("UserID") %>" />
        <input type="hidden" name="DateCreated" value="<%= Date.Today.ToString("MM/dd/yyyy") %>" />
        <label>Child ID <input name="ChildID" /></label> <span data-fill="<%= Url.Action("ChildName") %>" data-get data-key="name" data-on="ChildID"></span>
        <label>Provider ID <input name="ProviderID" data-fill="<%= Url.Action("ChildProviderInfo") %>" data-get data-key="pvID" data-on="ChildID" /></label> <span data-fill="<%= Url.Action("providerName") %>" data-get data-key="name" data-on="ProviderID"></span>
        <label>Start <input name="StartDate" value="<%= CDate(ViewData("StartDate")).ToString("MM/dd/yyyy") %>" /></label>
        <label>Stop <input name="StopDate" value="<%= CDate(ViewData("StopDate")).ToString("MM/dd/yyyy") %>" /></label>
        <label>Program <select name="ProgramID"><option value=""></option>
            <% For Each p As CAREData.NewTimeSheet_Program_Item In CType(ViewData("ProgramID"), IEnumerable(Of CAREData.NewTimeSheet_Program_Item)) %>
            <option value="<%= p.ProgramID %>"><%= Html.Encode(p.ProgramName) %></option>
            <% Next %></select></label>
        <label>Status ID <input name="AttendanceSheetStatusID" /></label>
        <input type="submit" value="Create" />
    </form>
</asp:Content>
