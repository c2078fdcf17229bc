<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The two programs' names, shown when their IDs are typed (GetProgramName). --%>
<p>Programs: <span data-fill="<%= Url.Action("GetProgramName") %>" data-get data-on="ProgramIDOriginal ProgramIDNew" data-with='{"OriginalID":"ProgramIDOriginal","NewID":"ProgramIDNew"}'></span></p>
