<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.FamilyServiceNeed)" %>
<%-- A service need copied into a new one (FamilyServiceNeed/CopySchedule): the old need stops on OldStopDate, the new
     one takes the need status FamilyNeedStatusID, these fields and a week schedule of one day line (the copy's names). --%>
<form data-call method="post" action="<%= Url.Action("CopySchedule", "FamilyServiceNeed") %>">
    <%= Html.Hidden("FamilyID", Model.FamilyID) %><%= Html.Hidden("FamilyNeedID", Model.ID) %>
    <% If Model.Employment Then %><%= Html.Hidden("Employment", "1") %><% End If %><% If Model.School Then %><%= Html.Hidden("School", "1") %><% End If %>
    <p><label for="OldStopDate">Old need stops</label> <%= Html.TextBox("OldStopDate") %></p>
    <p><label for="FamilyNeedStatusID">Need</label> <select id="FamilyNeedStatusID" name="FamilyNeedStatusID"><%= ViewData("NeedList") %></select></p>
    <p><label for="FamilyMemberID">Family member</label> <%= Html.DropDownList("FamilyMemberID", New SelectList(DirectCast(ViewData("ParentList"), IEnumerable), "ID", "Name", Model.FamilyMemberID)) %></p>
    <p><label for="ServiceStartDate">Start date</label> <%= Html.TextBox("ServiceStartDate", "") %> <label for="Name">Name</label> <%= Html.TextBox("Name", Model.Name) %></p>
    <p><label for="EffectiveDate">Schedule from</label> <%= Html.TextBox("EffectiveDate") %> weekly hours <%= Html.TextBox("WeeklyHoursTotalCopy") %> memo <%= Html.TextBox("Memo") %></p>
    <p><input type="hidden" name="RowCnt" value="1" />Hours <input type="text" name="Hours_1" /> from <input type="text" name="StartTime_1" /> to <input type="text" name="StopTime_1" />
    <% For Each dayName In {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Variable"} %><label><input type="checkbox" name="<%= dayName %>_1" value="true" /> <%= dayName %></label> <% Next %></p>
    <input type="submit" value="Copy" />
</form>
