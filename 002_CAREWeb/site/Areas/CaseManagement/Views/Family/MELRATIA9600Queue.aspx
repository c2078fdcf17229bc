<%@ Page Title="9600 application" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <% Html.RenderPartial("_ReportTab", "MELRATIA9600Report DisplayReport FamilyID~" & Model.ID & " EffectiveDate ApplicationType PrintAddress SectionVIIEligibilityStatus PrintBasicInfoOnly? ExcludePrivateScheduleHours?") %>
</asp:Content>
