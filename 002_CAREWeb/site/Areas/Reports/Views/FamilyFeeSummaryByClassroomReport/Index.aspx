<%@ Page Title="Family Fee Summary by Classroom" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee Summary by Classroom</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 FamilyID~0 ChildID~0 ProviderID~0 ClassroomID~0 ProgramGroupID~0 ProgramID~0 SpecialistID~0 DataSource=1:Current|2:Archive StartDate StopDate InvoiceIDStart~0 InvoiceIDStop~0 BatchNumberFrom~0 BatchNumberTo~0 TransactionTypeID~0 Void=0:Not_void|1:Void InvoiceStartDate InvoiceStopDate isExcelExport*1:CSV") %>
</asp:Content>
