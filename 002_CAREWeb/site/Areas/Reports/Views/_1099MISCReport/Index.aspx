<%@ Page Title="1099-MISC Report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>1099-MISC Report</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 ProviderID ProviderNameFrom ProviderNameTo ProviderTypeID ClassificationID MinimumPayment StartDate StopDate PaymentSource=1:Issue_date|2:Service_date DataSource=1:Current|2:Archive|3:Both PrintAddress=1:Main_address|0:Mailing_address ExcludeGarnishments? PageBreakAfterProvider? isExcelExport*1:CSV|2:Word") %>
    <h3>Text export</h3>
    <% Html.RenderPartial("ReportCriteria", "Export DivisionID~0 ProviderID ProviderNameFrom ProviderNameTo ProviderTypeID ClassificationID MinimumPayment StartDate StopDate PaymentSource=1:Issue_date|2:Service_date DataSource=1:Current|2:Archive|3:Both PrintAddress=1:Main_address|0:Mailing_address ExcludeGarnishments? PageBreakAfterProvider?") %>
</asp:Content>
