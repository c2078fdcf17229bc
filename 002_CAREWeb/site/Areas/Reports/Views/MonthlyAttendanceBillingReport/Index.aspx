<%@ Page Title="Monthly Attendance Billing" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Monthly Attendance Billing</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 ChildID ProviderID ClassroomID AgencyOwnedCenter=2:All|1:Agency_owned|0:Not_agency_owned Year Month View=1:Month|2:Day AttendanceDate isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
