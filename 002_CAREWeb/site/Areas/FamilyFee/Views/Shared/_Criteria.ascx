<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The fee screens' selection criteria, and a few lines that post them to an action and show its answer. --%>
<% Dim d = Function(k As String) If(ViewData(k) Is Nothing, "", CDate(ViewData(k)).ToString("MM/dd/yyyy")) %>
<form id="criteria" method="get">
    <label>Division ID <input name="DivisionID" value="1" /></label> <label>Family ID <input name="FamilyID" /></label>
    <label>Child ID <input name="ChildID" /></label> <label>Program ID <input name="ProgramID" /></label>
    <label>Specialist ID <input name="SpecialistID" /></label> <label>Provider ID <input name="ProviderID" /></label>
    <label>Start <input name="StartDate" value="<%= d("StartDate") %>" /></label> <label>Stop <input name="StopDate" value="<%= d("StopDate") %>" /></label>
    <% If ViewData("InvoiceDate") IsNot Nothing Then %><label>Invoice date <input name="InvoiceDate" value="<%= d("InvoiceDate") %>" /></label><% End If %>
    <% If ViewData("Criteria") IsNot Nothing Then %><%= ViewData("Criteria") %><% End If %>
</form>
<div id="message"></div>
<div id="detail"></div>
<script type="text/javascript">
    function criteria() { return new URLSearchParams(new FormData(document.getElementById('criteria'))); }
    function act(action) {
        fetch(action, { method: 'POST', body: criteria() }).then(function (r) { return r.text(); }).then(function (t) { document.getElementById('message').textContent = t; });
    }
    function show(action) {
        fetch(action + '?' + criteria()).then(function (r) { return r.text(); }).then(function (t) { document.getElementById('detail').innerHTML = t; });
    }
</script>
