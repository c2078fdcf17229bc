<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The fee screens' selection criteria; their buttons (data-call) call an action with them and show its answer; the family's name is filled in (data-fill). --%>
<% Dim d = Function(k As String) If(ViewData(k) Is Nothing OrElse CDate(ViewData(k)) = Date.MinValue, "", CDate(ViewData(k)).ToString("MM/dd/yyyy")) %>
<form id="criteria" method="get">
    <label>Division ID <input name="DivisionID" value="1" /></label> <label>Family ID <input name="FamilyID" /></label> <span data-fill="<%= Url.Action("PopulateFamilyName") %>" data-get data-on="FamilyID"></span>
    <label>Child ID <input name="ChildID" /></label> <label>Program ID <input name="ProgramID" /></label>
    <label>Specialist ID <input name="SpecialistID" /></label> <label>Provider ID <input name="ProviderID" /></label>
    <label>Start <input name="StartDate" value="<%= d("StartDate") %>" /></label> <label>Stop <input name="StopDate" value="<%= d("StopDate") %>" /></label>
    <% If ViewData("InvoiceDate") IsNot Nothing Then %><label>Invoice date <input name="InvoiceDate" value="<%= d("InvoiceDate") %>" /></label><% End If %>
    <% If ViewData("Criteria") IsNot Nothing Then %><%= ViewData("Criteria") %><% End If %>
</form>
