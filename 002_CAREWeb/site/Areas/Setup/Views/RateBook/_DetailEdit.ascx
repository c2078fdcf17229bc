<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- One rate book detail: its rates for an effective date (RateBookDetailRate), a new effective date's rates
     (CreateDetailRate) and its inactive date (UpdateRateBookDetail). --%>
<% Dim fields = New ViewDataDictionary(ViewData)
   fields("FieldsReadOnly") = True
   Html.RenderPartial("_Fields", Model, fields)
   ViewData("DescriptionID") = Model.RateBookDetailDescriptionID
   ViewData("RateBookDetailDisplay") = ViewData("RateDisplay")
   ViewData("FormMethod") = "get"
   ViewData("FormAction") = "RateBookDetailRate" : Html.RenderPartial("_ActionForm")
   ViewData("FormMethod") = "post"
   ViewData("FormAction") = "CreateDetailRate" : Html.RenderPartial("_ActionForm")
   ViewData("FormAction") = "UpdateRateBookDetail" : Html.RenderPartial("_ActionForm") %>
