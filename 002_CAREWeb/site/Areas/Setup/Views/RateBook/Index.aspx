<%@ Page Title="Rate Book" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- Rate books: search, add and list the books; open a book's details (RateBookDetailList: its descriptions and
         their effective dates filled when the book is chosen) or start a new detail (NewDetail) for a description
         (Description: the descriptions that the controller lists), each opened in place; copy, modify and delete books. --%>
    <h2><%= Html.Encode(ViewData("SetupItemDisplay")) %></h2>
    <p><a href="<%= Url.Action("Add") %>">Add <%= Html.Encode(ViewData("SetupItemDisplay")) %></a></p>
    <% Html.RenderPartial("_Search") %>
    <% Html.RenderAction("ListContent") %>
    <h3>Descriptions</h3>
    <ul><% For Each d In ViewData("Description") %><li><%= d.RateBookDetailDescriptionID %>: <%= Html.Encode(d.RateBookDetailDescription.Name) %></li><% Next %></ul>
    <form data-call method="get" action="<%= Url.Action("RateBookDetailList") %>">
        <label>Rate book ID <input name="ID" /></label>
        <label>Display <input name="RateBookDetailDisplay" value="1" data-required="data-required" /></label>
        <label>Description <select name="DescriptionID" data-required="data-required" data-fill="<%= Url.Action("RequeryDescription") %>" data-get data-key="desc" data-on="ID RateBookDetailDisplay"
            data-with='{"RateBookID":"ID","RateDisplay":"RateBookDetailDisplay"}'></select></label>
        <label>Effective date <input name="EffectiveDate" /></label> <span data-fill="<%= Url.Action("RequeryEffectiveDate") %>" data-get data-key="effectiveDates" data-on="DescriptionID"
            data-with='{"RateBookDescriptionID":"DescriptionID","RateBookID":"ID","RatebookDetailDisplay":"RateBookDetailDisplay"}'></span>
        <input type="submit" value="Details" />
    </form>
    <form data-call method="get" action="<%= Url.Action("RateBookModification") %>">
        <label>Rate book ID <input name="RateBookID" data-required="data-required" /></label> <label>Mode (Add or Edit) <input name="Mode" data-required="data-required" /></label>
        <input type="submit" value="RateBookModification" />
    </form>
    <% ViewData("FormMethod") = "get" : ViewData("FormCall") = True
       For Each a In {"NewDetail", "RateBookFromProvider", "RateBookSearchCriteria", "RateBookReportCriteria"}
           ViewData("FormAction") = a : Html.RenderPartial("_ActionForm")
       Next
       ViewData("FormMethod") = "post" : ViewData("FormCall") = Nothing
       For Each a In {"CopyToNew", "CopyFromExisting"}
           ViewData("FormAction") = a : Html.RenderPartial("_ActionForm")
       Next %>
    <form data-call method="post" action="<%= Url.Action("DeleteRateBook") %>">
        <label>Rate book ID <input name="RateBookID" data-required="data-required" /></label>
        <span data-fill="<%= Url.Action("GetRateBook") %>" data-get data-key="name" data-on="RateBookID" data-with='{"ID":"RateBookID"}'></span>
        <input type="submit" value="DeleteRateBook" />
    </form>
</asp:Content>
