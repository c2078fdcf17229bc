<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.ChildSchool)" %>
<%-- The shared fields; the school track and hours are lists (the controller's SchoolTracks and SchoolHours, with the row's
     own choice), filled with the chosen school's from SchoolTracksPerSchool and SchoolHoursPerSchool when the school changes. --%>
<% If Model IsNot Nothing Then
       Dim choices = Function(items As IEnumerable(Of SelectListItem), id As Integer?, name As String) items.Concat(If(id Is Nothing OrElse items.Any(Function(i) i.Value = id.ToString()), New SelectListItem() {}, {New SelectListItem With {.Value = id.ToString(), .Text = If(name, id.ToString())}})).ToList()
       ViewData("SchoolTrackID") = choices(CType(ViewData("SchoolTracks"), IEnumerable(Of CAREData.SchoolTrack)).Select(Function(t) New SelectListItem With {.Value = t.ID.ToString(), .Text = t.Name}), Model.SchoolTrackID, If(Model.SchoolTrack Is Nothing, Nothing, Model.SchoolTrack.Name))
       ViewData("SchoolHoursID") = choices(CType(ViewData("SchoolHours"), IEnumerable(Of CAREData.SchoolHour)).Select(Function(h) New SelectListItem With {.Value = h.ID.ToString(), .Text = h.Name}), Model.SchoolHoursID, If(Model.tlkpSchoolHour Is Nothing, Nothing, Model.tlkpSchoolHour.Name))
       ViewData("FieldAttributes_SchoolTrackID") = New Dictionary(Of String, Object) From {{"data-fill", Url.Action("SchoolTracksPerSchool")}, {"data-on", "SchoolID"}}
       ViewData("FieldAttributes_SchoolHoursID") = New Dictionary(Of String, Object) From {{"data-fill", Url.Action("SchoolHoursPerSchool")}, {"data-on", "SchoolID"}}
       ' The dates are locked where the user's group may not add or change them (DatesSecurityRights, ChildSchoolDatesForm).
       Dim dates = ViewData("DatesSecurityRights")
       If dates IsNot Nothing AndAlso Not If(Model.ID = 0, dates.CanAdd, dates.CanEdit) Then
           ViewData("FieldAttributes_StartDate") = New Dictionary(Of String, Object) From {{"readonly", "readonly"}}
           ViewData("FieldAttributes_StopDate") = ViewData("FieldAttributes_StartDate")
       End If
   End If
   Html.RenderPartial("~/Views/Shared/_Fields.ascx", Model) %>
