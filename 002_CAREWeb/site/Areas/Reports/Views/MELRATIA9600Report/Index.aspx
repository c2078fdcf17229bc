<%@ Page Title="9600 Application" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>9600 Application</h2>
    <% Dim fields = " FamilyID EffectiveDate ApplicationType=1:Initial|2:Recertification PrintAddress=1:Main|2:Mailing SectionVIIEligibilityStatus=0:None|1:Accepted|2:Denied PrintBasicInfoOnly? ExcludePrivateScheduleHours?" %>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport" & fields & " ReportID") %>
    <h3>Save the application (its report ID), sign it, save it to the family's documents</h3>
    <% Html.RenderPartial("ReportCriteria", "Save9600Report()" & fields) %>
    <p><%= Html.ActionLink("Sign the application last viewed by its report ID", "SignatureCriteriaForm") %></p>
    <% Html.RenderPartial("ReportCriteria", "SaveToDocument()" & fields & " ReportID") %>
    <h3>Essential worker application</h3>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport_EssentialWorker" & fields) %>
</asp:Content>
