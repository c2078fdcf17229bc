<%@ Page Title="List" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- The list of a screen, rendered in place by its content action: ListContent for List, and likewise
         SchoolListContent for SchoolList, ListContentByEffectiveDate for ListByEffectiveDate, and for an action
         without List in its name its Listing (RateBookDetailRateListing for RateBookDetailRate); that action's
         parameters are taken from the ViewData values of their names (a search form's terms, joined by commas where the
         content action takes them as one text). --%>
    <%
        Dim action = CStr(ViewContext.RouteData.Values("action"))
        Dim content = If(action.Contains("List"), action.Replace("List", "ListContent"), action & "Listing")
        ' The content action by that name, else the controller's own of that name's ending (NonOpDaysListContentBySearchQuery for ListBySearchQuery).
        Dim method = ViewContext.Controller.GetType().GetMethods().Where(Function(m) m.Name.EndsWith(content)).OrderBy(Function(m) m.Name.Length).FirstOrDefault()
        If method Is Nothing Then content = "ListContent" : method = ViewContext.Controller.GetType().GetMethod("ListContent") Else content = method.Name
        Dim values As New RouteValueDictionary
        For Each p In method.GetParameters()
            If ViewData(p.Name) IsNot Nothing Then values(p.Name) = If(p.ParameterType Is GetType(String) AndAlso TypeOf ViewData(p.Name) Is String(), String.Join(",", CType(ViewData(p.Name), String())), ViewData(p.Name))
        Next
    %>
    <h2><%= Html.Encode(If(ViewData("SetupItemDisplay"), ViewContext.RouteData.Values("controller"))) %></h2>
    <% ' A listing's rows are added through the controller's New action that takes the listing's parameters (NewDetailRate
       ' for RateBookDetailRateListing), given as the list has them, else from the request; other lists, through Add.
       Dim adds = ViewContext.Controller.GetType().GetMethods().FirstOrDefault(Function(m) content.EndsWith("Listing") AndAlso m.Name.StartsWith("New") AndAlso
           m.GetParameters().Select(Function(q) q.Name).SequenceEqual(method.GetParameters().Select(Function(q) q.Name)))
       Dim added = New RouteValueDictionary(values)
       If adds IsNot Nothing Then
           For Each p In adds.GetParameters().Where(Function(q) Not added.ContainsKey(q.Name))
               added(p.Name) = Request(p.Name)
           Next
       End If %>
    <p><a href="<%= If(adds Is Nothing, Url.Action("Add", New With {.parentId = ViewData("parentId"), .familyID = ViewData("FamilyID")}), Url.Action(adds.Name, added)) %>">Add</a></p>
    <% Html.RenderAction(content, values)
       ' An effective date's list: the controller's own add and edit for that date (AddRank, EditRank, AddFee ...) and
       ' the deletion of that date's schedule (DeleteRankSchedule ..., called in place), their fields from the ViewData values of their names.
       If action = "ListByEffectiveDate" Then
           For Each other In ViewContext.Controller.GetType().GetMethods().Where(Function(m) m.GetParameters().Any(Function(q) q.Name = "EffectiveDate") AndAlso System.Text.RegularExpressions.Regex.IsMatch(m.Name, "^((Add|Edit).+|Delete.+Schedule)$")).Select(Function(m) m.Name).Distinct()
               Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", other}, {"FormMethod", If(other.StartsWith("Delete"), "post", "get")}, {"FormCall", other.StartsWith("Delete")}})
           Next
       End If %>
</asp:Content>
