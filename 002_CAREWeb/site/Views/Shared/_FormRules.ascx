<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A fragment's rules (_RulesJson), as its form's data-rules attribute for ~/Scripts/care.js. --%>
data-rules="<%= Html.AttributeEncode(Html.Partial("_RulesJson").ToString().Trim()) %>"
