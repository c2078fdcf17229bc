<%@ Page Title="Queued payment plan" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Queued payment plan</h2>
    <%-- The queued plan over the family's open invoices (Show), and its Post (QueueID), which makes it the family's plan. --%>
    <% If ViewData("Invoices") IsNot Nothing Then Html.RenderPartial("_ResultRows", ViewData("Invoices")) %>
    <%
        Dim fields = New ViewDataDictionary(ViewData)
        fields("FieldsReadOnly") = True
        Html.RenderPartial("_Fields", Model, fields)
    %>
    <% If Model IsNot Nothing AndAlso Model.ID <> 0 Then %>
    <form data-call method="post" action="<%= Url.Action("Post", New With {.QueueID = Model.ID}) %>" data-checks='[{"url":"<%= Url.Action("ValidateFutureActivity") %>","get":true,"with":{"QueueID":"=<%= Model.ID %>"},"flag":"hasFutureActivity","message":"The family has activity after this plan."}]'><input type="submit" value="Post" /></form>
    <form data-call method="post" action="<%= Url.Action("Delete", New With {.id = Model.ID, .parentId = ViewData("parentId")}) %>"><input type="submit" value="Delete" /></form>
    <% End If %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
