<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A form for one of the controller's actions (ViewData "FormAction"), sent by ViewData "FormMethod" (post
     unless given; ViewData "FormCall": a fragment, opened in place; "FormRules": a fragment's form, carrying its rules): a field for each of the action's parameters, holding the ViewData value of that name if any (not a list); one that cannot be nothing (not optional) is marked data-required (care.js); and the anti-forgery token where the action validates it. --%>
<% Dim name As String = ViewData("FormAction")
   Dim action = ViewContext.Controller.GetType().GetMethods().FirstOrDefault(Function(m) m.Name = name) %>
<% If action IsNot Nothing Then %>
<% ' An action that answers no page (Json, Content, a Sub or a plain value) is called from the page (data-call, care.js);
   ' a search is not checked against the rules of the records it finds (novalidate).
   Dim answer = action.ReturnType
   Dim called = answer Is GetType(JsonResult) OrElse answer Is GetType(ContentResult) OrElse answer Is GetType(Void) OrElse answer Is GetType(String) OrElse answer.IsPrimitive %>
<form<%= If(called OrElse CBool(If(ViewData("FormCall"), False)), " data-call", "") %><%= If(name = "Search", " novalidate=""novalidate""", "") %> method="<%= If(ViewData("FormMethod"), "post") %>" action="<%= Url.Action(name) %>"<% If CBool(If(ViewData("FormRules"), False)) Then Html.RenderPartial("_FormRules") %>>
    <%= If(action.IsDefined(GetType(ValidateAntiForgeryTokenAttribute), True), Html.AntiForgeryToken(), Nothing) %>
    <% For Each p In action.GetParameters() %>
    <label for="<%= name & "_" & p.Name %>"><%= Html.Encode(p.Name) %></label>
    <input type="text" id="<%= name & "_" & p.Name %>" name="<%= p.Name %>" value="<%= Html.AttributeEncode(If(TypeOf ViewData(p.Name) Is String OrElse Not TypeOf ViewData(p.Name) Is IEnumerable, ViewData(p.Name), "")) %>"<%= If(p.ParameterType.IsValueType AndAlso Nullable.GetUnderlyingType(p.ParameterType) Is Nothing AndAlso Not p.IsOptional, " data-required=""data-required""", "") %> />
    <% Next %>
    <input type="submit" value="<%= Html.Encode(name) %>" />
</form>
<% End If %>
