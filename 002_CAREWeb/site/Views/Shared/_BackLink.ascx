<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- Back to the screen's list: a setup screen's Index, else the generic List under the same parent (and family: FamilyNOA's List takes familyID). --%>
<p><a href="<%= Url.Action(If(ViewData("SetupItem") IsNot Nothing, "Index", "List"), New With {.id = Nothing, .parentId = ViewData("parentId"), .familyID = ViewData("FamilyID")}) %>">Back to the list</a></p>
