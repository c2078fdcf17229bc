<%@ Page Title="Dashboard" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Dashboard</h2>
    <% Dim recordType As String = If(Session("DashboardRecordType"), "families")
       ' A paged list's next page (its navigation action, opened in place) where it has one.
       Dim NextPage As Func(Of Object, String) = Function(list)
           If list Is Nothing OrElse Not list.HasNextPage OrElse Not ViewContext.Controller.GetType().GetMethods().Any(Function(m) m.Name = CStr(list.NavigationAction)) Then Return ""
           Dim values = New RouteValueDictionary(list.NavigationRouteValues)
           values("Page") = list.PageIndex + 1
           Return "<form data-call method=""get"" action=""" & Html.AttributeEncode(Url.Action(CStr(list.NavigationAction), CStr(list.NavigationController), values)) & """><input type=""submit"" value=""Next page"" /></form>"
       End Function %>
    <%-- About CARE, the E-List import and the CARE records import/export, opened here. --%>
    <% For Each f In {New With {.Route = "AboutCARE", .Label = "About CARE"}, New With {.Route = "ImportE-List", .Label = "E-List import"}, New With {.Route = "ImportExportCAREData", .Label = "CARE records import/export"}} %>
    <form data-call method="get" action="<%= Url.RouteUrl(f.Route) %>" style="display:inline"><input type="submit" value="<%= f.Label %>" /></form>
    <% Next %>
    <p>
        <a href="<%= Url.RouteUrl("CaseManagementHome", New With {.RecordType = "families"}) %>">Families</a> |
        <a href="<%= Url.RouteUrl("CaseManagementHome", New With {.RecordType = "children"}) %>">Children</a> |
        <a href="<%= Url.RouteUrl("CaseManagementHome", New With {.RecordType = "providers"}) %>">Providers</a>
    </p>
    <% Dim queryField As String = If(recordType = "children", "ChildSearchQuery", If(recordType = "providers", "ProviderSearchQuery", "FamilySearchQuery")) %>
    <form method="post" action="<%= Url.RouteUrl("CaseManagementHome", New With {.RecordType = recordType}) %>">
        <input type="hidden" name="search" value="true" />
        <label for="<%= queryField %>">Search <%= recordType %></label>
        <input type="text" id="<%= queryField %>" name="<%= queryField %>" value="<%= Html.AttributeEncode(Session(queryField)) %>" />
        <%-- The search's options, the user's preferences that HomeController.SetFilterOptions reads (<Type>Filter_<Name>):
             a check box each (limit to my own families/children/providers, the fields searched), a choice for the
             terminated (denied, inactive children) ones shown. --%>
        <% Dim prefix As String = If(recordType = "children", "ChildFilter_", If(recordType = "providers", "ProviderFilter_", "FamilyFilter_"))
           Dim filters = TryCast(ViewData(prefix.Replace("Filter_", "Filters")), IDictionary(Of String, CAREData.UserPreference))
           Dim choices As New Dictionary(Of String, String()) From {{"TermShow", {"2", "All", "1", "Active", "0", "Terminated"}},
               {"Denied", {"2", "All", "0", "Not denied", "1", "Denied"}}, {"ChildInactive", {"2", "All children", "1", "Active children", "0", "Inactive children"}}} %>
        <% If filters IsNot Nothing Then %>
        <fieldset><legend>Search options</legend>
        <% For Each f In filters.Values %>
            <% If choices.ContainsKey(f.Name) Then %>
            <label><%= Html.Encode(f.Name) %> <select name="<%= prefix & f.Name %>">
                <% For i = 0 To choices(f.Name).Length - 1 Step 2 %>
                <option value="<%= choices(f.Name)(i) %>"<%= If(f.Value = choices(f.Name)(i), " selected=""selected""", "") %>><%= choices(f.Name)(i + 1) %></option>
                <% Next %>
            </select></label>
            <% Else %>
            <label><%= Html.CheckBox(prefix & f.Name, String.Equals(f.Value, "True", StringComparison.OrdinalIgnoreCase)) %> <%= Html.Encode(If(f.Name = "LimitToUser", "Limit to my own", f.Name)) %></label>
            <% End If %>
        <% Next %>
        </fieldset>
        <% End If %>
        <input type="submit" value="Search" />
    </form>

    <% If ViewData("families") IsNot Nothing Then %>
    <table>
        <tr><th>ID</th><th>Name</th><th>Case number</th><th>City</th><th></th></tr>
        <% For Each f As CAREData.SearchFamilyResultNew In ViewData("families") %>
        <tr><td><%= f.ID %></td><td><%= Html.Encode(f.PrimaryLastName & ", " & f.PrimaryFirstName) %></td><td><%= Html.Encode(f.CaseNumber) %></td><td><%= Html.Encode(f.City) %></td>
            <td><form data-call method="get" action="<%= Url.Action("ReturnFamilyDetail", New With {.FamilyID = f.ID}) %>"><input type="submit" value="Details" /></form></td></tr>
        <% Next %>
    </table>
    <%= NextPage(ViewData("families")) %>
    <% End If %>
    <% If ViewData("children") IsNot Nothing Then %>
    <table>
        <tr><th>ID</th><th>Name</th><th>Case number</th><th>Birth date</th><th></th></tr>
        <% For Each c As CAREData.SearchChildResult In ViewData("children") %>
        <tr><td><%= c.ID %></td><td><%= Html.Encode(c.LastName & ", " & c.FirstName) %></td><td><%= Html.Encode(c.CaseNumber) %></td><td><%= Html.Encode(c.BirthDate) %></td>
            <td><form data-call method="get" action="<%= Url.Action("ReturnChildDetail", New With {.ChildID = c.ID}) %>"><input type="submit" value="Details" /></form></td></tr>
        <% Next %>
    </table>
    <%= NextPage(ViewData("children")) %>
    <% End If %>
    <% If ViewData("providers") IsNot Nothing Then %>
    <table>
        <tr><th>ID</th><th>Name</th><th>City</th><th></th></tr>
        <% For Each p As CAREData.SearchProviderResult In ViewData("providers") %>
        <tr><td><%= p.ID %></td><td><%= Html.Encode(p.Name) %></td><td><%= Html.Encode(p.City) %></td>
            <td><form data-call method="get" action="<%= Url.Action("ReturnProviderDetail", New With {.ProviderID = p.ID}) %>"><input type="submit" value="Details" /></form></td></tr>
        <% Next %>
    </table>
    <%= NextPage(ViewData("providers")) %>
    <% End If %>

    <h3>Reminders</h3>
    <% If ViewData("PagedReminders") IsNot Nothing Then %>
    <% Dim titles = New String() {"Family reminders", "Provider reminders", "Text message reminders", "Notes"} %>
    <% Dim i As Integer = 0 %>
    <% For Each list In ViewData("PagedReminders") %>
    <h4><%= titles(i) %> (<%= list.Count %>)</h4>
    <ul>
        <% For Each item In list %>
        <li><%= Html.Encode(item.NotificationType) %>: <%= Html.Encode(item.Description) %></li>
        <% Next %>
    </ul>
    <%= NextPage(list) %>
    <% i += 1 %>
    <% Next %>
    <% End If %>
    <% For Each r In {New With {.Action = "DisplayReport_Dashboard", .Field = "ReminderType", .Label = "Print family reminders"}, New With {.Action = "DisplayReport_Dashboard_Provider", .Field = "ProvReminderType", .Label = "Print provider reminders"}} %>
    <form method="post" action="<%= Url.Action(r.Action, "ReminderReport", New With {.Area = "Reports"}) %>" target="_blank">
        <select name="<%= r.Field %>"><option value="0">All</option><option value="1">Reminders</option><option value="2">Compliance</option></select> <input type="submit" value="<%= r.Label %>" /></form>
    <% Next %>

    <h3>Favorite reports</h3>
    <% Html.RenderPartial("_Reports_Favorites") %>
</asp:Content>
