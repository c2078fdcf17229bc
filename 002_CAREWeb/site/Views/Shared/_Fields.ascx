<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%
    ' The record's own fields, found by reflection: an entity's EDM scalar properties (another model's
    ' simple properties with a setter), leaving out the key ID, EntityKey/EntityState, navigation properties
    ' and the audit columns. Inputs carry the property names that BindModel reads; a foreign key is a
    ' select list where the controller has put one into ViewData under its name. With ViewData
    ' "FieldsReadOnly" the values are shown instead.
    Dim audit = New String() {"EntryDate", "EntryUserID", "UpdateDate", "UpdateUserID"}
    Dim showOnly = ViewData("FieldsReadOnly") IsNot Nothing
    ' On a sub-screen's Add, the parent's key (the longest "<X>ID" whose X begins the controller's name, else is in it:
    ' ClassroomID on ProviderClassroomLogNote; else whose X's words stand in it in order: SchoolTrackTemplateID on
    ' SchoolTrackVacationTemplate) starts as the parent.
    Dim parentId = CInt(If(ViewData("parentId"), 0)), screen = CStr(ViewContext.RouteData.Values("controller"))
    ' A screen's own attributes for a field or list (ViewData "FieldAttributes_<name>"), such as the data helper that fills it (care.js data-fill).
    Dim screenAttributes = Function(name As String) If(TryCast(ViewData("FieldAttributes_" & name), IDictionary(Of String, Object)), New Dictionary(Of String, Object))
    Dim parentKey = If(Model Is Nothing, Nothing, Model.GetType().GetProperties().Select(Function(q) q.Name).Where(Function(n) n.Length > 2 AndAlso n.EndsWith("ID") AndAlso screen Like "*" & System.Text.RegularExpressions.Regex.Replace(n.Substring(0, n.Length - 2), "(?<=[a-z])(?=[A-Z])", "*") & "*").OrderByDescending(Function(n) screen.Contains(n.Substring(0, n.Length - 2))).ThenByDescending(Function(n) screen.StartsWith(n.Substring(0, n.Length - 2))).ThenByDescending(Function(n) n.Length).FirstOrDefault())
%>
<% If Model IsNot Nothing Then %>
<table class="fields">
<%  For Each p In Model.GetType().GetProperties()
        Dim edm = TryCast(Attribute.GetCustomAttribute(p, GetType(System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute)), System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute)
        Dim pt = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
        Dim simple = pt.IsPrimitive OrElse pt Is GetType(String) OrElse pt Is GetType(Date) OrElse pt Is GetType(Decimal) OrElse pt Is GetType(Guid)
        If Not simple OrElse p.GetIndexParameters().Length > 0 OrElse audit.Contains(p.Name) Then Continue For
        If TypeOf Model Is System.Data.Entity.Core.Objects.DataClasses.EntityObject Then
            If edm Is Nothing OrElse (edm.EntityKeyProperty AndAlso p.Name = "ID") Then Continue For
        ElseIf Not p.CanWrite OrElse p.Name = "ID" Then
            Continue For
        End If
        Dim value = p.GetValue(Model, Nothing)
        Dim text As String = Nothing
        If TypeOf value Is Date Then
            Dim d As Date = value
            text = If(d = Date.MinValue, "", If(d.TimeOfDay.Ticks = 0, d.ToShortDateString(), d.ToString()))
        ElseIf value IsNot Nothing Then
            text = value.ToString()
        End If
        If parentId <> 0 AndAlso p.Name = parentKey AndAlso (text Is Nothing OrElse text = "0") Then text = parentId.ToString()
        ' An empty field starts as the default that the controller gives for it (ViewData "Default<name>": DefaultRelationshipID).
        Dim given = ViewData("Default" & p.Name)
        If String.IsNullOrEmpty(text) AndAlso given IsNot Nothing Then text = If(TypeOf given Is Date, CDate(given).ToShortDateString(), given.ToString())
        Dim choices = TryCast(ViewData(p.Name), IEnumerable(Of SelectListItem))
        Dim label = System.Text.RegularExpressions.Regex.Replace(p.Name, "(?<=[a-z])(?=[A-Z])", " ")
%>
    <tr>
        <th><label for="<%= p.Name %>"><%= Html.Encode(label) %></label></th>
        <td>
<%      If showOnly Then %>
            <%= Html.Encode(If(choices IsNot Nothing, choices.Where(Function(c) c.Value = text).Select(Function(c) c.Text).FirstOrDefault(), If(pt Is GetType(Boolean), If(CBool(If(value, False)), "Yes", "No"), text))) %>
<%      ElseIf choices IsNot Nothing Then
            ' The select shows the record's value: DropDownList would take ViewData(p.Name), the list itself, as it.
            If Not ViewData.ModelState.ContainsKey(p.Name) Then ViewData.ModelState.SetModelValue(p.Name, New ValueProviderResult(text, text, Nothing)) %>
            <%= Html.DropDownList(p.Name, choices.Select(Function(c) New SelectListItem With {.Value = c.Value, .Text = c.Text, .Selected = c.Value = text}), "", screenAttributes(p.Name)) %>
<%      ElseIf pt Is GetType(Boolean) Then %>
            <%= Html.CheckBox(p.Name, CBool(If(value, False))) %>
<%      Else %>
<%          ' A date or number that cannot be nothing is marked data-required: its rules (care.js) then fail when it is empty.
            Dim attributes As New Dictionary(Of String, Object) From {{"class", If(pt Is GetType(Date), "date", If(pt.IsPrimitive OrElse pt Is GetType(Decimal), "number", "text"))}}
            If p.PropertyType.IsValueType AndAlso pt Is p.PropertyType Then attributes("data-required") = "data-required"
            For Each a In screenAttributes(p.Name) : attributes(a.Key) = a.Value : Next %>
            <%= Html.TextBox(p.Name, text, attributes) %>
<%      End If %>
        </td>
    </tr>
<%  Next %>
</table>
<% End If %>
