<%@ Page Title="Contracting Data Form" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Contracting Data Form</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ChildIDList~" & String.Join(",", CType(If(ViewData("ChildrenList"), New Object() {}), IEnumerable).Cast(Of Object)().Select(Function(c) DataBinder.Eval(c, "ID").ToString())) & " ProviderID~" & ViewData("ProviderID") & " CalledFrom~" & ViewData("CalledFrom") & " Blank=false:No|true:Blank_form isExcelExport*1:Excel") %>
</asp:Content>
