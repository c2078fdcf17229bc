<%@ Page Title="CD-9608" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CD-9608</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID SpecialistID StartDate StopDate ExceptionalNeeds=2:All|1:Exceptional_needs|0:Not_exceptional_needs ReportFormat=2:Letter|3:Letter_(second_layout)|4:Family_mailing_labels Language=0:All|1:Spanish NumberOfCopies~1 isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
