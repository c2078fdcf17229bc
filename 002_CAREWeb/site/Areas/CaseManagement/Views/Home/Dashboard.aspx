<%@ Page Title="Dashboard" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Dashboard</h2>
    <% Dim recordType As String = If(Session("DashboardRecordType"), "families") %>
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
        <input type="submit" value="Search" />
    </form>

    <% If ViewData("families") IsNot Nothing Then %>
    <table>
        <tr><th>ID</th><th>Name</th><th>Case number</th><th>City</th></tr>
        <% For Each f As CAREData.SearchFamilyResultNew In ViewData("families") %>
        <tr><td><%= f.ID %></td><td><%= Html.Encode(f.PrimaryLastName & ", " & f.PrimaryFirstName) %></td><td><%= Html.Encode(f.CaseNumber) %></td><td><%= Html.Encode(f.City) %></td></tr>
        <% Next %>
    </table>
    <% End If %>
    <% If ViewData("children") IsNot Nothing Then %>
    <table>
        <tr><th>ID</th><th>Name</th><th>Case number</th><th>Birth date</th></tr>
        <% For Each c As CAREData.SearchChildResult In ViewData("children") %>
        <tr><td><%= c.ID %></td><td><%= Html.Encode(c.LastName & ", " & c.FirstName) %></td><td><%= Html.Encode(c.CaseNumber) %></td><td><%= Html.Encode(c.BirthDate) %></td></tr>
        <% Next %>
    </table>
    <% End If %>
    <% If ViewData("providers") IsNot Nothing Then %>
    <table>
        <tr><th>ID</th><th>Name</th><th>City</th></tr>
        <% For Each p As CAREData.SearchProviderResult In ViewData("providers") %>
        <tr><td><%= p.ID %></td><td><%= Html.Encode(p.Name) %></td><td><%= Html.Encode(p.City) %></td></tr>
        <% Next %>
    </table>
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
    <% i += 1 %>
    <% Next %>
    <% End If %>

    <h3>Favorite reports</h3>
    <ul>
        <% If ViewData("ReportFavorites") IsNot Nothing Then %>
        <% For Each name As String In ViewData("ReportFavorites") %>
        <li><%= Html.Encode(name) %></li>
        <% Next %>
        <% End If %>
    </ul>
</asp:Content>
