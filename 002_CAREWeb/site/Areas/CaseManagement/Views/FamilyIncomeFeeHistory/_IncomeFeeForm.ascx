<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.FamilyIncomeFeeHistory)" %>
<%-- An income/fee record's form (FamilyIncomeFeeHistoryController): Add posts to Create, Show to Update, with the fields
     BindModel binds (the totals, rank and percentile as last calculated, ViewData FamilyFees and FoodProgramEligibility); InitialStateMedian as one value (BindModel reads it with CBool); FamilyFeeScheduleDate only for a
     user who may see fee schedules (without it BindModel takes the date from the family's schedule). Before it saves, the
     family's other records are checked for its dates (ValidateEffectiveDates). --%>
<% Dim d = Function(v As Object) If(v Is Nothing OrElse CDate(v) = Date.MinValue, "", CDate(v).ToShortDateString())
   Dim familyID = If(Model.FamilyID > 0, Model.FamilyID, ViewData("parentId"))
   Dim assessments = CType(ViewContext.Controller, Object).ReturnIncomeAssessments()
   Dim fees = ViewData("FamilyFees"), food = ViewData("FoodProgramEligibility")
   ' The fee type's and fee schedule's rights (AllowView_/AllowAdd_/AllowEdit_FFT, AllowEdit_FFSched): a field that may not be seen is left out, one that may not be changed is read-only.
   Dim allowed = Function(key As String) CBool(If(ViewData(key), True))
   Dim locked = Function(key As String) If(allowed(key), New Dictionary(Of String, Object), New Dictionary(Of String, Object) From {{"readonly", "readonly"}}) %>
<% Html.RenderPartial("_ValidationErrors") %>
<form method="post" action="<%= If(Model.ID > 0, Url.Action("Update", New With {.id = Model.ID, .parentId = familyID}), Url.Action("Create", New With {.parentId = familyID})) %>" data-checks='[{"url":"<%= Url.Action("ValidateEffectiveDates", New With {.id = Nothing}) %>","get":true,"flag":"duplicateResult","with":{"ID":"=<%= Model.ID %>","IncomeEffectiveDate":"EffectiveDate","FeeEffectiveDate":"FamilyFeeEffectiveDate","FoodProgramCertDate":"FoodProgramCertDate","incomeAssessment":"IncomeAssessment"},"message":"Another income and fee record of the family has this income effective date, fee effective date or food program cert date."}<% If Model.ID > 0 Then %>,{"url":"<%= Url.Action("CheckIncomeExceedsMaxPercent") %>","get":true,"flag":"IncomeExcess","with":{"familyIncomeFeeHistoryID":"=<%= Model.ID %>"},"message":"The family&#39;s income exceeds the maximum percent of the state median income."}<% End If %>]'>
    <%= Html.Hidden("FamilyID", familyID) %>
    <%= Html.Hidden("IncomeTotal", If(fees Is Nothing, If(Model.IncomeTotal, 0), fees.IncomeTotal)) %> <%= Html.Hidden("FoodProgramIncomeTotal", If(food Is Nothing, If(Model.FoodProgramIncomeTotal, 0), food.IncomeTotal)) %>
    <%= Html.Hidden("Rank", If(fees Is Nothing, Model.Rank, fees.Rank)) %> <%= Html.Hidden("Percentile", If(fees Is Nothing, Model.Percentile, fees.Percentile)) %>
    <p><label for="IncomeAssessment">Income assessment</label>
       <select name="IncomeAssessment" id="IncomeAssessment"><% For Each a In assessments %><option value="<%= a.ID %>"<%= If(a.ID = CStr(Model.IncomeAssessment), " selected=""selected""", "") %>><%= Html.Encode(a.Text) %></option><% Next %></select></p>
    <p><label for="EffectiveDate">Income effective date</label> <%= Html.TextBox("EffectiveDate", d(Model.EffectiveDate)) %>
       <label for="FamilyFeeEffectiveDate">Fee effective date</label> <%= Html.TextBox("FamilyFeeEffectiveDate", d(Model.FamilyFeeEffectiveDate), New With {.data_fill = Url.Action("RecalculateFamilyFeeEffectiveDate"), .data_on = "EffectiveDate", .data_get = "", .data_key = "newFamilyFeeEffectiveDate", .data_with = "{""IncomeEffectiveDate"":""EffectiveDate""}"}) %>
       <label for="FoodProgramCertDate">Food program cert date</label> <%= Html.TextBox("FoodProgramCertDate", d(Model.FoodProgramCertDate)) %></p>
    <p><label for="Size">Family size</label> <%= Html.TextBox("Size", Model.Size) %>
       <label for="FoodProgramSize">Food program size</label> <%= Html.TextBox("FoodProgramSize", Model.FoodProgramSize) %>
       <label for="Report801Aand801BSize">801A/801B size</label> <%= Html.TextBox("Report801Aand801BSize", Model.Report801Aand801BSize) %></p>
    <p><% If allowed("AllowView_FFT") Then %><label for="FamilyFeeType">Fee type</label> <%= Html.TextBox("FamilyFeeType", Model.FamilyFeeType, locked(If(Model.ID > 0, "AllowEdit_FFT", "AllowAdd_FFT"))) %><% End If %>
       <label><%= Html.CheckBox("WaiveFee", Model.WaiveFee) %> Waive fee</label>
       <label><%= Html.CheckBox("WaiveFoodProgramEligibility", Model.WaiveFoodProgramEligibility) %> Waive food program eligibility</label></p>
    <p><label><%= Html.RadioButton("InitialStateMedian", "True", Model.InitialStateMedian) %> Initial</label>
       <label><%= Html.RadioButton("InitialStateMedian", "False", Not Model.InitialStateMedian) %> Recertification</label>
       <label><%= Html.CheckBox("NewFamilyFeeSchedule", Model.NewFamilyFeeSchedule.GetValueOrDefault()) %> New fee schedule</label>
       <% If CBool(If(ViewData("AllowView_FFSched"), False)) Then %><label for="FamilyFeeScheduleDate">Fee schedule date</label> <%= Html.TextBox("FamilyFeeScheduleDate", d(Model.FamilyFeeScheduleDate), locked("AllowEdit_FFSched")) %><% End If %></p>
    <input type="submit" value="Save" />
</form>
