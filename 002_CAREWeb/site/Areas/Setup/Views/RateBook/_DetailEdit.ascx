<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- One rate book detail, opened in place with its rules: its rates for an effective date (RateBookDetailRate), a new
     effective date's rates (CreateDetailRate, NewRateSheet), a copy of its rates (CopyRateBookDetail), its rates to
     delete (RateBookDetailDeletionList), its inactive date (UpdateRateBookDetail, AdvanceSetting); deleting it (DeleteDetailRate). --%>
<% ViewData("FormRules") = True
   Dim fields = New ViewDataDictionary(ViewData)
   fields("FieldsReadOnly") = True
   Html.RenderPartial("_Fields", Model, fields)
   If ViewData("RatebookDetailID") Is Nothing Then ViewData("RatebookDetailID") = Model.ID
   If ViewData("DescriptionID") Is Nothing Then ViewData("DescriptionID") = Model.RateBookDetailDescriptionID
   ViewData("RateBookDetailDisplay") = ViewData("RateDisplay")
   ViewData("CopyRateBookDetailID") = ViewData("RatebookDetailID")
   ViewData("CopyFromEffectiveDate") = ViewData("LastEffectiveDate")
   ViewData("CalledFromPv") = False ' the setting is opened from the rate book, not from a provider
   ViewData("FormMethod") = "get"
   ViewData("FormAction") = "RateBookDetailRate" : Html.RenderPartial("_ActionForm")
   ViewData("FormCall") = True
   For Each a In {"NewRateSheet", "RateBookDetailDeletionList", "AdvanceSetting"}
       ViewData("FormAction") = a : Html.RenderPartial("_ActionForm")
   Next
   ViewData("FormMethod") = "post"
   For Each a In {"CreateDetailRate", "CopyRateBookDetail", "UpdateRateBookDetail", "DeleteDetailRate"}
       ViewData("FormAction") = a : Html.RenderPartial("_ActionForm")
   Next %>
