<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
    <%-- A rate book (Create), or an age bracket's rates of a detail (SaveRateBookDetailRate; Edit passes the row's
         String_ID and original ages). --%>
    <% Dim rates = TypeOf Model Is CAREData.RateBookDetail_subDetailItem %>
    <h2><%= If(rates, "Rates", Html.Encode(ViewData("SetupItemDisplay"))) %></h2>
    <form method="post" action="<%= If(rates, Url.Action("SaveRateBookDetailRate"), Url.Action(If({"Add", "Create"}.Contains(CStr(ViewContext.RouteData.Values("action"))), "Create", "Update"), New With {.id = ViewContext.RouteData.Values("id"), .parentId = ViewData("parentId")})) %>">
        <% If rates AndAlso ViewContext.RouteData.Values("action") <> "NewDetailRate" AndAlso Model.ID IsNot Nothing Then %>
        <input type="hidden" name="String_ID" value="<%= Html.AttributeEncode(Model.ID) %>" />
        <input type="hidden" name="OriginalStartAge" value="<%= Model.StartAge %>" />
        <input type="hidden" name="OriginalStopAge" value="<%= Model.StopAge %>" />
        <% End If %>
        <% If rates Then %><input type="hidden" name="RateDisplay" value="<%= ViewData("RateDisplay") %>" /><% End If %>
        <% Html.RenderPartial("_Fields", Model) %>
        <input type="submit" value="Save" />
    </form>
    <% Html.RenderPartial("_BackLink") %>
