<%@ Page Title="CalWORKs Expiration" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CalWORKs Expiration</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 SpecialistID CalWORKsStageID=1:Stage_1|2:Stage_2|3:Stage_3|4:Cash_Aid_Term_Date|5:Ineligibility_Date Year Month TerminationStatus=2:All|0:Active|1:Terminated EffectiveDate isExcelExport*1:CSV|2:Word") %>
</asp:Content>
