<%@ Page Title="Certificates" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Certificates</h2>
    <% Html.RenderPartial("ReportCriteria", "PrintFamilyCertificate EffectiveDate DivisionID FamilyID ProviderID ChildID UserID~" & ViewData("UserID") & " PrintAddress=1:All|2:Mailing|3:Physical SortBy=4:Location_then_child|1:Specialist|2:Program|3:Parent ReportFormat=1:All_children_of_a_family|2:One_a_child CalledFrom~1 CertificateID~0 Amendment? isExcelExport*1:Excel") %>
    <h3>A saved certificate</h3>
    <% Html.RenderPartial("ReportCriteria", "PrintCertificate CertificateID CertificateType=2:Certificate|3:Combined_schedule|0:Provider_NOA|1:NOA_termination|4:Family|7:Service_agreement|10:Request_for_documentation|5:DradaBex|6:IxroTo|8:ELRATIA|9:Bananas Spanish? Amendment? EffectiveDate DivisionID~1 PrintAddress=1:All SortBy=4:Location_then_child ReportFormat=1:Certificate") %>
    <% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "SignatureCriteriaForm"}, {"FormMethod", "get"}}) %>
</asp:Content>
