<%@ Page Title="System options" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_Options", New String() {"StateReportFormat", "ASMI", "801ASMI", "DisplayAdjustmentFactors8501Detail", "DisplayAdjustmentFactors9500Detail", "FENVARIO8501Format", "FENVARIO9500Format", "HideEffectiveDate", "MELRATIA9600FamilyAddress", "NineDataElementsFormat", "ReportTitle", "ShowEmploymentNotes"}) %>
</asp:Content>
