<%@ Page Title="New schedule" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim child = TryCast(ViewData("Child"), CAREData.Child) %>
<h2>New schedule<%= If(child Is Nothing OrElse child.ID = 0, "", " for child " & child.ID & ": " & Html.Encode(child.FirstName & " " & child.LastName)) %></h2>
<% If Model.ChildID = 0 AndAlso child IsNot Nothing Then Model.ChildID = child.ID %>
<form method="post" action="<%= Url.Action("Create", "Schedule") %>">
    <% Html.RenderPartial("_ScheduleFields", Model) %>
    <input type="submit" value="Save" />
</form>
</asp:Content>
