<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A fragment's rules (its ViewData "ClientSideValidations"), as its form's data-rules attribute for ~/Scripts/care.js. --%>
<% Dim rules = From r As CAREData.ModelValidation.ValidationBase In If(TryCast(ViewData("ClientSideValidations"), IEnumerable), New Object() {})
               Let range = TryCast(r, CAREData.ModelValidation.ValidationRangeBase)
               Select New With {.Kind = r.GetType().Name, r.Field, .ComparisonField = If(range Is Nothing, Nothing, range.ComparisonField), r.Message} %>
data-rules="<%= Html.AttributeEncode(Newtonsoft.Json.JsonConvert.SerializeObject(rules)) %>"
