<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.FamilyReviewDate)" %>
<% Html.RenderPartial("_ValidationErrors") %>
<p>Reminder <%= Model.ID %>: <%= Html.Encode(Model.ReviewMemo) %>, review date <%= If(Model.ReviewDate.HasValue, Model.ReviewDate.Value.ToShortDateString(), "") %>,
   completed <%= If(Model.CompletionDate.HasValue, Model.CompletionDate.Value.ToShortDateString(), "") %>, specialist <%= If(Model.Specialist Is Nothing, "", Html.Encode(Model.Specialist.Name)) %></p>
