<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The family's fee projection over the twelve months from the effective month (FamilyFeeProjectionResult). --%>
<p>Fee projection of family <%= ViewData("FamilyID") %> from <%= CDate(ViewData("StartDate")).ToShortDateString() %> to <%= CDate(ViewData("StopDate")).ToShortDateString() %>:
<%= If(CInt(ViewData("HasProjection")) = 0, "no projected fees.", ViewData("HasProjection") & " projected months.") %></p>
