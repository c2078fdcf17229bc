<%@ Page Title="Funding Source Transfer" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Funding Source Transfer</h2>
    <%-- CalledForm 1 prints the transfer batch (by transfer dates), else the transmittal (by voucher numbers). --%>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport CalledForm~" & CStr(ViewData("CalledForm")) & " DivisionID DataSource=1:Current|2:Archive ProviderID FamilyID ChildID TransferFrom TransferTo ExportStart ExportStop ServiceStart ServiceStop " &
                              If(CStr(ViewData("CalledForm")) = "1", "TransferStart TransferStop", "VoucherFrom VoucherTo") & " isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
