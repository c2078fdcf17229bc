<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage" %>
<%-- A detail line just entered, with the values posted ({Field}_{AttendanceID}_{counter}_Add), posted with the grid's form. --%>
<% Dim id = Model.AttendanceID, det = Model.Detail, k = Model.AttendanceID & "_" & Model.Detail.ID & "_Add" %>
<tr class="line new"><td colspan="9"></td>
    <td><input form="attendance" name="TimeIn_<%= k %>" value="<%= If(det.TimeIn IsNot Nothing, CDate(det.TimeIn).ToString("HH:mm"), "") %>" size="5" /></td>
    <td><input form="attendance" name="TimeOut_<%= k %>" value="<%= If(det.TimeOut IsNot Nothing, CDate(det.TimeOut).ToString("HH:mm"), "") %>" size="5" /></td>
    <td><input form="attendance" name="Hours_<%= k %>" value="<%= det.Hours %>" size="5" /></td>
    <td><select form="attendance" name="ProgramID_<%= k %>"><% For Each p In CType(ViewData("Programs"), IEnumerable) %><option value="<%= p.ID %>"<%= If(Object.Equals(p.ID, det.ProgramID), " selected=""selected""", "") %>><%= Html.Encode(p.Name) %></option><% Next %></select></td>
    <td><select form="attendance" name="ClassroomID_<%= k %>"><% For Each c In CType(ViewData("Classrooms"), IEnumerable) %><option value="<%= c.ID %>"<%= If(Object.Equals(c.ID, det.ClassroomID), " selected=""selected""", "") %>><%= Html.Encode(c.Name) %></option><% Next %></select></td></tr>
