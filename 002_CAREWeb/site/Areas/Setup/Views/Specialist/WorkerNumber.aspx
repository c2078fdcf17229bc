<%@ Page Title="Specialist" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- A specialist and the way to the worker numbers kept for it. --%>
    <h2><%= Html.Encode(ViewData("SetupItemDisplay")) %>: worker numbers</h2>
    <% Dim fields = New ViewDataDictionary(ViewData)
       fields("FieldsReadOnly") = True
       Html.RenderPartial("_Fields", Model, fields) %>
    <p><a href="<%= Url.Action("Index", "SpecialistWorkerNumber", New With {.parentId = If(Model Is Nothing, 0, Model.ID)}) %>">Worker numbers</a></p>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
