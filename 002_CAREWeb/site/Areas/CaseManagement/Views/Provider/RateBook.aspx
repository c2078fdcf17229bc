<%@ Page Title="Provider rate book" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<form method="post" action="<%= Url.Action("RateBook", "Provider", New With {.id = Model.ID}) %>">
    <label for="RateBookID">RateBookID</label> <%= Html.TextBox("RateBookID", Model.RateBookID) %>
    <input type="submit" value="Show" />
    <%= Html.Hidden("SelectedDescriptionID", If(ViewData("SelectedDescriptionID"), 0)) %><button type="submit" data-call formaction="<%= Url.Action("SaveRateBook", "Provider", New With {.id = Model.ID}) %>">Save the rate book</button>
</form>
<p>Descriptions: <% If ViewData("Description") IsNot Nothing Then %><% For Each d As CAREData.RateBookDetail In ViewData("Description") %><%= Html.Encode(If(d.RateBookDetailDescription Is Nothing, "", d.RateBookDetailDescription.Name)) %>; <% Next %><% End If %></p>
<p>Effective dates: <% If ViewData("EffectiveDate") IsNot Nothing Then %><% For Each d In ViewData("EffectiveDate") %><%= Html.Encode(If(TypeOf d Is SelectListItem, d.Text, d.ToString())) %>; <% Next %><% End If %></p>
</asp:Content>
