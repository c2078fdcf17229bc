<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%
    ' The rows of the model (a list) by reflection. Columns: the <Property>_Width keys that the controller
    ' puts into ViewData that the item type has, else the item type's simple properties. Each row links Show and Edit and posts Delete.
    Dim rows = If(TryCast(Model, IEnumerable), New Object() {}).Cast(Of Object)().ToList()
    Dim itemType As Type = If(rows.Count > 0, rows(0).GetType(), Nothing)
    If Model IsNot Nothing Then
        Dim listType = Model.GetType().GetInterfaces().FirstOrDefault(Function(i) i.IsGenericType AndAlso i.GetGenericTypeDefinition() Is GetType(IEnumerable(Of )))
        If listType IsNot Nothing Then itemType = listType.GetGenericArguments()(0)
    End If
    Dim columns = ViewData.Keys.Where(Function(k) k.EndsWith("_Width") AndAlso k <> "ActionButton_Width").Select(Function(k) k.Substring(0, k.Length - 6)).Where(Function(c) itemType Is Nothing OrElse itemType.GetProperty(c) IsNot Nothing).ToList()
    If columns.Count = 0 AndAlso itemType IsNot Nothing Then
        Dim audit = New String() {"ID", "EntryDate", "EntryUserID", "UpdateDate", "UpdateUserID"}
        columns = itemType.GetProperties().Where(Function(p)
                                                     Dim pt = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                                                     Return (pt.IsPrimitive OrElse pt Is GetType(String) OrElse pt Is GetType(Date) OrElse pt Is GetType(Decimal)) AndAlso Not audit.Contains(p.Name) AndAlso p.GetIndexParameters().Length = 0
                                                 End Function).Select(Function(p) p.Name).ToList()
    End If
    ' The row's id: its ID property, else the first property named ...ID (list items such as ProgramID).
    Dim keyName = If(itemType Is Nothing OrElse itemType.GetProperty("ID") IsNot Nothing, "ID", itemType.GetProperties().Select(Function(p) p.Name).FirstOrDefault(Function(n) n.EndsWith("ID")))
    ' The row's key goes by the name the controller's Edit takes it (childAbsenceID where its route names it so), else id.
    Dim keyParam = CStr(ViewContext.RouteData.Values("controller")) & "ID"
    Dim edits = ViewContext.Controller.GetType().GetMethods().Where(Function(m) m.Name = "Edit").ToList()
    If Not edits.Any(Function(m) m.GetParameters().Any(Function(q) String.Equals(q.Name, keyParam, StringComparison.OrdinalIgnoreCase))) Then keyParam = "id"
    ' familyID: the family of a list whose actions take it (FamilyNOA); Edit where the controller has one.
    Dim Row = Function(id As String) New RouteValueDictionary From {{keyParam, id}, {"parentId", ViewData("parentId")}, {"familyID", ViewContext.RouteData.Values("familyID")}}
    ' Rows keyed by a token (a text ID) open through the controller's actions that take it as TokenID (a rate book
    ' detail's age brackets: ShowRateBookDetailRate, EditDetailRate), their other parameters from the row, else the request;
    ' a verb that no such action serves (Delete) is not offered for them, its action taking an Integer.
    Dim tokenKeyed = itemType IsNot Nothing AndAlso itemType.GetProperty(If(keyName, ""))?.PropertyType Is GetType(String)
    Dim tokenActions = ViewContext.Controller.GetType().GetMethods().Where(Function(m) tokenKeyed AndAlso m.GetParameters().Any(Function(q) q.Name = "TokenID")).ToList()
    Dim Link = Function(verb As String, item As Object, id As String) As String
                   Dim action = tokenActions.FirstOrDefault(Function(m) m.Name.StartsWith(verb))
                   If action Is Nothing Then Return If(tokenKeyed, Nothing, Url.Action(verb, Row(id)))
                   Dim values As New RouteValueDictionary From {{"TokenID", id}}
                   For Each q In action.GetParameters().Where(Function(x) x.Name <> "TokenID")
                       Dim p = item.GetType().GetProperty(q.Name)
                       values(q.Name) = If(p IsNot Nothing, p.GetValue(item, Nothing), Request(q.Name))
                   Next
                   Return Url.Action(action.Name, values)
               End Function
    Dim Cell As Func(Of Object, String, String) =
        Function(item, name)
            Dim p = item.GetType().GetProperty(name)
            Dim value = If(p Is Nothing, Nothing, p.GetValue(item, Nothing))
            If TypeOf value Is Boolean Then Return If(CBool(value), "Yes", "")
            If TypeOf value Is Date Then Return If(CDate(value).TimeOfDay.Ticks = 0, CDate(value).ToShortDateString(), CDate(value).ToString())
            Return If(value Is Nothing, "", value.ToString())
        End Function
%>
<% ' Care times: the hours just saved overlap another care time's (CareTimeController's check). %>
<% If CBool(If(ViewData("DateRangeOverlap"), False)) Then %><p class="notice">The hours overlap another care time.</p><% End If %>
<table class="list">
    <tr>
        <% For Each c In columns %><th style="width:<%= ViewData(c & "_Width") %>"><%= Html.Encode(System.Text.RegularExpressions.Regex.Replace(c, "(?<=[a-z])(?=[A-Z])", " ")) %></th><% Next %>
        <th style="width:<%= ViewData("ActionButton_Width") %>"></th>
    </tr>
    <% For Each item In rows
           Dim id = Cell(item, keyName) %>
    <tr>
        <% For Each c In columns %><td><%= Html.Encode(Cell(item, c)) %></td><% Next %>
        <td>
            <% Dim shown = Link("Show", item, id), edited = If(edits.Count > 0, Link("Edit", item, id), Nothing), deleted = Link("Delete", item, id) %>
            <% If shown IsNot Nothing Then %><a href="<%= shown %>">Show</a><% End If %>
            <% If edited IsNot Nothing Then %><a href="<%= edited %>">Edit</a><% End If %>
            <% If deleted IsNot Nothing Then %><form data-call method="post" action="<%= deleted %>" style="display:inline"><input type="submit" value="Delete" /></form><% End If %>
        </td>
    </tr>
    <% Next %>
</table>
<% If rows.Count = 0 Then %><p>No records.</p><% End If %>
<%
    ' A paged list (PaginatedList) opens its other pages in place (a data-call form, care.js): its navigation action with
    ' its route values and that action's other parameters from ViewData (the effective date or description the list is
    ' for), a button for each page.
    If Model IsNot Nothing AndAlso Model.GetType().GetProperty("TotalPages") IsNot Nothing AndAlso Model.TotalPages > 1 Then
        Dim navigation = ViewContext.Controller.GetType().GetMethods().FirstOrDefault(Function(m) m.Name = Model.NavigationAction)
        Dim values = New RouteValueDictionary(Model.NavigationRouteValues)
        If navigation IsNot Nothing Then
            For Each p In navigation.GetParameters()
                If Not values.ContainsKey(p.Name) AndAlso ViewData(p.Name) IsNot Nothing Then values(p.Name) = ViewData(p.Name)
            Next
        End If
        values.Remove("Page")
%>
<form data-call method="get" action="<%= Url.Action(Model.NavigationAction, Model.NavigationController, values) %>" class="pages">Page
<%      For pageNumber As Integer = 1 To CInt(Model.TotalPages) %>
    <% If pageNumber = Model.PageIndex Then %><%= pageNumber %><% Else %><button type="submit" name="Page" value="<%= pageNumber %>"><%= pageNumber %></button><% End If %>
<%      Next %>
</form>
<%  End If %>
