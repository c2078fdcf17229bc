<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A payment plan (or queued plan) over some of the family's open invoices, listed above the form: Create reads
     InvoiceIDs (the invoices' IDs, comma separated) besides the plan's own fields. --%>
<% Html.RenderPartial("_ValidationErrors") %>
<% If ViewData("Invoices") IsNot Nothing Then Html.RenderPartial("_ResultRows", ViewData("Invoices")) %>
<form method="post" action="<%= Url.Action("Create", New With {.parentId = ViewData("parentId")}) %>">
    <% Html.RenderPartial("_Fields", Model) %>
    <% If Model Is Nothing OrElse Model.GetType().GetProperty("InvoiceIDs") Is Nothing Then %>
    <p><label for="InvoiceIDs">Invoice IDs</label> <input type="text" id="InvoiceIDs" name="InvoiceIDs" /></p>
    <% End If %>
    <input type="submit" value="Save" />
</form>
<% Html.RenderPartial("_BackLink") %>
