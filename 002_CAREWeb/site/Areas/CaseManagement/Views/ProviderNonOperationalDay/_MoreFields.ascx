<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- Create saves a day for every date up to StopDate, or one for each of several dates given in the date field with commas
     between them; ClassroomID is one of the provider's classrooms (ViewData Classrooms), 0 or empty for all of them. --%>
<% If CStr(ViewContext.RouteData.Values("action")) <> "Edit" AndAlso CStr(ViewContext.RouteData.Values("action")) <> "Update" Then %>
<p><label for="StopDate">Stop date (every day up to it)</label> <%= Html.TextBox("StopDate") %> (several dates: 03/01/2027,03/05/2027)</p>
<% End If %>
<p>Classrooms: <%= Html.Encode(String.Join(", ", CType(ViewData("Classrooms"), IEnumerable(Of CAREData.Classroom)).Select(Function(c) c.ID & " " & c.Name))) %></p>
