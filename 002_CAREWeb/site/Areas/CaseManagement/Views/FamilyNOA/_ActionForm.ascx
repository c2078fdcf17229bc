<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A notice's action form (FamilyNOA/DisplayActionForm, UpdateAction): the reason-for-action record's fields, posted
     back to UpdateAction with the form's own path (ViewURL) and the notice's format, type and action. --%>
<h3>Reason for action: <%= Html.Encode(ViewData("selectedAction")) %></h3>
<form method="post" action="<%= Url.Action("UpdateAction", "FamilyNOA", New With {.Area = "CaseManagement", .id = ViewData("FamilyNOAID"), .NOATypeID = ViewData("NOATypeID"), .parentId = ViewData("FamilyID")}) %>">
    <input type="hidden" name="ViewURL" value="<%= Html.AttributeEncode(ViewData("ViewURL")) %>" />
    <input type="hidden" name="selectedAction" value="<%= Html.AttributeEncode(ViewData("selectedAction")) %>" />
    <input type="hidden" name="DALLAFENFormatID" value="<%= If(ViewData("DALLAFENFormatID"), 0) %>" />
    <input type="hidden" name="ZENROVEXFormatID" value="<%= If(ViewData("ZENROVEXFormatID"), If(Request("ZENROVEXFormatID"), 0)) %>" />
    <% If Model IsNot Nothing Then Html.RenderPartial("_Fields", Model) %>
    <% If ViewData("ChildrenList") IsNot Nothing Then Html.RenderPartial("_ResultRows", ViewData("ChildrenList")) %>
    <input type="submit" value="Save" />
</form>
