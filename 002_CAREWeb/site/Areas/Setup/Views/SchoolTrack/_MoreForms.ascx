<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- One of the school's tracks (Information: the track and its vacations), opened in place. --%>
<% ViewData("parentId") = If(Request.QueryString("parentId"), "0")
   Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "Information"}, {"FormMethod", "get"}, {"FormCall", True}}) %>
