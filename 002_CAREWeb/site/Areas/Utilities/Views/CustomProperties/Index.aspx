<%@ Page Title="Custom properties" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Custom properties</h2>
    <form method="get" action="<%= Url.Action("List") %>">
        <label for="ObjectID">Form</label>
        <select id="ObjectID">
            <option value=""></option>
        <% For Each o As CAREData.Object In Model %>
            <option value="<%= o.ID %>"><%= Html.Encode(o.Alias) %></option>
        <% Next %>
        </select>
        <label for="objectControlID">Control</label> <select id="objectControlID" name="objectControlID" data-required="data-required"></select>
        <input type="submit" value="Show properties" />
    </form>
    <script type="text/javascript">
        // The controls of the chosen form come from GetObjectControlsForObject.
        document.getElementById("ObjectID").onchange = function () {
            var req = new XMLHttpRequest();
            req.open("GET", "<%= Url.Action("GetObjectControlsForObject") %>?ObjectControlID=" + this.value);
            req.onload = function () {
                var list = document.getElementById("objectControlID"); list.innerHTML = "";
                if (req.status < 400) JSON.parse(req.responseText).forEach(function (c) { list.add(new Option(c.Alias, c.ID)); });
            };
            req.send();
        };
    </script>
</asp:Content>
