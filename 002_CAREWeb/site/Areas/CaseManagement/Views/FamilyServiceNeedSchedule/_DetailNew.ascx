<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<p><% Html.RenderPartial("_NeedScheduleLine", Nothing, New ViewDataDictionary From {{"Line", Model.GetType().GetProperty("ScheduleID").GetValue(Model, Nothing)}}) %></p>
