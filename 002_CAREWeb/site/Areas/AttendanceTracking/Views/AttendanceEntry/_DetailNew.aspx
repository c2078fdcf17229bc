<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage" %>
<%-- A new detail line for a day ({Field}_{AttendanceID}_{n}_Add, which ParseAttendanceData adds as a new line), posted with the grid's form. --%>
<% Dim id = Model.AttendanceID %>
<tr class="line new"><td colspan="9"></td>
    <td><input form="attendance" name="TimeIn_<%= id %>_1_Add" size="5" /></td><td><input form="attendance" name="TimeOut_<%= id %>_1_Add" size="5" /></td><td><input form="attendance" name="Hours_<%= id %>_1_Add" size="5" /></td>
    <td><select form="attendance" name="ProgramID_<%= id %>_1_Add"><% For Each p In CType(ViewData("Programs"), IEnumerable) %><option value="<%= p.ID %>"><%= Html.Encode(p.Name) %></option><% Next %></select></td>
    <td><select form="attendance" name="ClassroomID_<%= id %>_1_Add"><% For Each c In CType(ViewData("Classrooms"), IEnumerable) %><option value="<%= c.ID %>"><%= Html.Encode(c.Name) %></option><% Next %></select></td></tr>
