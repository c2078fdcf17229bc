<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %><%-- The controller's client-side rules (ViewData "ClientSideValidations") as JSON for ~/Scripts/care.js: each rule's kind, field, comparison field and message (HTML characters escaped). --%><%
   Dim rules = New List(Of Object)
   For Each r As CAREData.ModelValidation.ValidationBase In If(TryCast(ViewData("ClientSideValidations"), IEnumerable), New Object() {})
       Dim range = TryCast(r, CAREData.ModelValidation.ValidationRangeBase)
       rules.Add(New With {.Kind = r.GetType().Name, r.Field, .ComparisonField = If(range Is Nothing, Nothing, range.ComparisonField), r.Message})
   Next %><%= Newtonsoft.Json.JsonConvert.SerializeObject(rules, New Newtonsoft.Json.JsonSerializerSettings With {.StringEscapeHandling = Newtonsoft.Json.StringEscapeHandling.EscapeHtml}) %>