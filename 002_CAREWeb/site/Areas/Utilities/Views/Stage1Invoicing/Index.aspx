<%@ Page Title="Stage 1 invoicing" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Stage 1 invoicing import</h2>
    <p>An .xlsx sheet whose first row names the columns: CaseNumber, PID, ParticipantLastName, ParticipantFirstName,
       ChildLastName, ChildFirstName, StartDate, StopDate, ServiceMonthYear, OADescription, Amount.</p>
    <form method="post" enctype="multipart/form-data" action="<%= Url.Action("Upload") %>">
        <input type="file" name="FileUpload1" /> <input type="submit" value="Upload" />
    </form>
</asp:Content>
