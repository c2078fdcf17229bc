<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The controller's client-side rules (_RulesJson), for ~/Scripts/care.js, which checks them before a form posts and
     calls the forms marked data-call. --%>
<script type="text/javascript">var careRules = <% Html.RenderPartial("_RulesJson") %>;</script>
<script type="text/javascript" src="<%= Url.Content("~/Scripts/care.js") %>"></script>
