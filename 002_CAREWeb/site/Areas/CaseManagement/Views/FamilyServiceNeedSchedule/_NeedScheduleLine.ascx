<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- One day/time line of a service need schedule: fields suffixed with the line's number (ViewData "Line"), as
     SaveScheduleInfo reads them; without a number, the fields of an existing line that UpdateDetail reads. The first new
     line's travel times carry the ids of AddSchedule's client rules. --%>
<% Dim n = CStr(If(ViewData("Line"), ""))
   Dim m = Model
   Dim t = Function(v As Object) If(v Is Nothing, "", CDate(v).ToString("HH:mm"))
   Dim c = Function(name As String, v As Object) "<label><input type=""checkbox"" name=""" & name & n & """ value=""true""" & If(v IsNot Nothing AndAlso CBool(v), " checked=""checked""", "") & " /> " & name & "</label>" %>
hours <input type="text" name="Hours<%= n %>" value="<%= If(m Is Nothing, "", m.Hours) %>" /> from <input type="text" name="StartTime<%= n %>" value="<%= If(m Is Nothing, "", t(m.StartTime)) %>" />
to <input type="text" name="StopTime<%= n %>" value="<%= If(m Is Nothing, "", t(m.StopTime)) %>" />
<% For Each dayName In {"Variable", "Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"} %><%= c(dayName, If(m Is Nothing, Nothing, m.GetType().GetProperty(dayName).GetValue(m, Nothing))) %> <% Next %>
travel <input type="text" name="StartTravelTime<%= n %>"<%= If(n = "1", " id=""StartTravelTime""", "") %> value="<%= If(m Is Nothing, "", m.StartTravelTimeMinutes) %>" /> / <input type="text" name="EndTravelTime<%= n %>"<%= If(n = "1", " id=""EndTravelTime""", "") %> value="<%= If(m Is Nothing, "", m.EndTravelTimeMinutes) %>" />
