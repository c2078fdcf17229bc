<%@ Page Title="Provider Count" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider Count</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ProviderID ProviderTypeID ZipCodeStart ZipCodeStop EffectiveStartDate EffectiveStopDate ProviderStatusID ProviderStatusStartDate ProviderStatusStopDate ProviderInactive=2:All|0:Active|1:Inactive SortBy=4:Provider_name|1:Provider_type|2:City|3:Zip_code GroupBy=4:None|1:Provider_type|2:City|3:Zip_code isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
