<%@ Page Title="Contracting Data Form" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Contracting Data Form</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ChildIDList ProviderID~0 CalledFrom~1 Blank=false:No|true:Blank_form isExcelExport*1:Excel") %>
</asp:Content>
