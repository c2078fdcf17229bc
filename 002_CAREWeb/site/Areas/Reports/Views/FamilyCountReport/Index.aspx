<%@ Page Title="Family Count" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Count</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID ProgramGroupID ProgramID SpecialistID ProviderID ZipCodeFrom ZipCodeTo CityFrom CityTo ChildAgeFrom ChildAgeTo SingleParent=2:All|1:Yes|0:No ActiveFamily=2:All|1:Active|0:Inactive NeedStatus~0 ScheduleDateFrom ScheduleDateTo GroupBy=1:City|2:Zip_code|3:Child_age ReportFormat=1:Families|2:Families_by_provider Summary? isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
