<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A report's criteria form, posted to the action named first in the model "Action Field Field ...":
     each field is a form name that the action reads; "Name?" is a check box, "Name=v:Label|v:Label" a choice (_ for a
     space), "Name*v:Label|..." radio buttons with none chosen (the field is then not posted), "Name~v" a box holding v; a plain box shows ViewData(Name) when the controller sets it,
     "Name!" one the report cannot run without (data-required: its client rules, care.js, then fail when it is empty).
     A field may end "@Action:key:Field[:Parameter[:Choices]]": a list (several choices where the name ends IDs) that care.js fills
     from Action's answer (its key) when Field (or Field_Field) changes (sent as Parameter), holding at first the choices the
     controller put into ViewData(Choices) for Field's first value; or "^Action:..." a box so filled.
     ">Action:Label" is a further button that posts the form to Action; "&Action:Words" a check that care.js calls
     before the form posts, whose answer True lets it post (else Words show). "Name%Key" is a list of the choices that the
     controller put into ViewData(Key) (several where the name ends IDs or List); a choice starts at ViewData("NameDefault"). The action written "Action()" answers no
     page (JSON, a value or nothing): the form calls it in place (data-call, care.js). --%>
<% Dim parts = CStr(Model).Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
   Dim checks = parts.Where(Function(p) p.StartsWith("&")).Select(Function(p) New With {.url = Url.Action(p.Substring(1).Split(":"c)(0)), .ok = True, .message = p.Split(":"c)(1).Replace("_", " ")}) %>
<form<%= If(parts(0).EndsWith("()"), " data-call", "") %> method="post" action="<%= Url.Action(parts(0).Replace("()", "")) %>" target="_blank"<% If checks.Any() Then %> data-checks="<%= Html.AttributeEncode(Newtonsoft.Json.JsonConvert.SerializeObject(checks)) %>"<% End If %>>
<% For Each t In parts.Skip(1).Where(Function(p) Not p.StartsWith(">") AndAlso Not p.StartsWith("&"))
       Dim at = t.IndexOfAny({"@"c, "^"c}), f = If(at < 0, t, t.Substring(0, at)), fill = "", choices As IEnumerable = Nothing
       Dim name = f.Split("?"c, "="c, "~"c, "*"c, "!"c, "%"c)(0), given = CStr(If(ViewData(name & "Default"), ""))
       If at >= 0 Then
           Dim p = t.Substring(at + 1).Split(":"c)
           fill = String.Format(" data-fill=""{0}"" data-get=""data-get"" data-key=""{1}"" data-on=""{2}""", Url.Action(p(0)), p(1), p(2).Replace("_"c, " "c)) &
               If(p.Length > 3, " data-with='{""" & p(3) & """:""" & p(2) & """}'", "")
           If p.Length > 4 Then choices = TryCast(ViewData(p(4)), IEnumerable)
       End If %>
    <p><label for="<%= name %>"><%= name %></label>
    <% If at >= 0 AndAlso t(at) = "@"c Then %><select id="<%= name %>" name="<%= name %>"<%= fill %><%= If(name.EndsWith("IDs"), " multiple=""multiple""", "") %>><option value="<%= If(f.Contains("~"), f.Substring(f.IndexOf("~") + 1), "") %>"></option><% For Each c In If(choices, New Object() {}) : Dim pair = TypeOf c Is KeyValuePair(Of String, String) %><option value="<%= If(pair, c.Key, c.ID) %>"><%= Html.Encode(If(pair, c.Value, c.Name)) %></option><% Next %></select>
    <% ElseIf f.Contains("%") Then %><select id="<%= name %>" name="<%= name %>"<%= If(name.EndsWith("IDs") OrElse name.EndsWith("List"), " multiple=""multiple""", "") %>><option value=""></option><% For Each c In If(TryCast(ViewData(f.Substring(f.IndexOf("%") + 1)), IEnumerable), New Object() {})
           Dim v = {"Value Text", "Key Value", "ID Name", "id name"}.Select(Function(k) k.Split(" "c).Select(Function(n) c.GetType().GetProperty(n)).ToArray()).First(Function(k) k(0) IsNot Nothing AndAlso k(1) IsNot Nothing) %><option value="<%= v(0).GetValue(c) %>"><%= Html.Encode(v(1).GetValue(c)) %></option><% Next %></select>
    <% ElseIf f.EndsWith("?") Then %><input type="checkbox" id="<%= name %>" name="<%= name %>" value="true" />
    <% ElseIf f.Contains("*") Then
           For Each o In f.Substring(f.IndexOf("*") + 1).Split("|"c) %><input type="radio" name="<%= name %>" value="<%= o.Split(":"c)(0) %>" /><%= o.Split(":"c)(1).Replace("_", " ") %> <% Next %>
    <% ElseIf f.Contains("=") Then %><select id="<%= name %>" name="<%= name %>">
        <% For Each o In f.Substring(f.IndexOf("=") + 1).Split("|"c) %><option value="<%= o.Split(":"c)(0) %>"<%= If(o.Split(":"c)(0) = given, " selected=""selected""", "") %>><%= o.Split(":"c)(1).Replace("_", " ") %></option><% Next %>
    </select>
    <% Else %><input type="text" id="<%= name %>" name="<%= name %>"<%= If(f.EndsWith("!"), " data-required=""data-required""", "") %><%= fill %> value="<%= Html.AttributeEncode(If(f.Contains("~"), f.Substring(f.IndexOf("~") + 1), ViewData(name))) %>" /><% End If %></p>
<% Next %>
    <input type="submit" value="View report" />
<% For Each b In parts.Where(Function(p) p.StartsWith(">")) %>
    <input type="submit" formaction="<%= Url.Action(b.Substring(1).Split(":"c)(0)) %>" value="<%= b.Split(":"c)(1).Replace("_", " ") %>" /><% Next %>
</form>
<% ' The report added to the user's favorites (listed on the dashboard), by its name in the reports menu, under the page's first form.
   Dim own = Url.Action("Index"), all = TryCast(Session("AllReports"), Global.CAREWeb.UtilityClasses.ReportCategoryGroup)
   Dim report = If(all Is Nothing, Nothing, all.Reports.FirstOrDefault(Function(r) r.URL = own)) %>
<% If report IsNot Nothing AndAlso Context.Items("Favorite") Is Nothing Then
       Context.Items("Favorite") = True %><form data-call method="get" action="<%= Url.RouteUrl("CaseManagementAddFavorite", New With {.ReportName = report.Name}) %>"><input type="submit" value="Add to favorites" /></form><% End If %>
