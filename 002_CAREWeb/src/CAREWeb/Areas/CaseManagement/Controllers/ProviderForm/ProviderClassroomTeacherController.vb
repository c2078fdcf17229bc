' Handles the teacher records attached to a classroom. OnActionExecuting resolves the parent id,
' builds the teacher repository for it, registers its validations and stores its security rights
' in ViewData. BindModel binds only the teacher fields, and TeacherSchedule opens the schedule
' view for one teacher.
Imports System.Web.Mvc
Imports CAREData


Namespace CAREWeb.Areas.CaseManagement.Controllers.ProviderForm
    Public Class ProviderClassroomTeacherController
        Inherits EntityListController(Of ClassroomTeacher)

        Dim ProviderClassroomTeacherRepository As ProviderClassroomTeacherRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = New CAREDataRepository(Me._CAREContext, User.Identity.Name)

            ' The order is route parentid, then query id, then query parentid. The route id is
            ' never consulted here. A result of 0 means none was found, and the repository is
            ' built with 0.
            Dim parentId As Integer = filterContext.RouteData.Values.Item("parentid")

            If parentId = 0 Then parentId = filterContext.HttpContext.Request.QueryString("id")
            If parentId = 0 Then parentId = filterContext.HttpContext.Request.QueryString("parentid")
            ProviderClassroomTeacherRepository = CAREDataRepository.ProviderClassroomTeacherRepository(parentId)

            SetPrimaryRepository(ProviderClassroomTeacherRepository)
            CustomPropertyObjectName = "ProviderForm"
            AddValidator(ProviderClassroomTeacherRepository.ProviderClassroomTeacherValidations)

            CreateSuccessMessage = "The teacher record was successfully created."
            DeleteSuccessMessage = "The teacher record was successfully deleted."
            UpdateSuccessMessage = "The teacher record was successfully updated."
            ' Rights use the same parentId as the repository and are set before the base handler
            ' runs.
            ViewData("SecurityRights") = ProviderClassroomTeacherRepository.ReturnSecurityRights(parentId)

            MyBase.OnActionExecuting(filterContext)

        End Sub


        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim editRecord As ClassroomTeacher = CType(entityRecord, ClassroomTeacher)

            PropertyList.Add("ClassroomID")
            PropertyList.Add("FirstName")
            PropertyList.Add("LastName")
            PropertyList.Add("StartDate")
            PropertyList.Add("StopDate")
            PropertyList.Add("PrimaryTeacher")

            If TryUpdateModel(Of ClassroomTeacher)(editRecord, PropertyList.ToArray, form.ToValueProvider) Then
                Return editRecord
            Else
                Return entityRecord
            End If

        End Function


        Function TeacherSchedule(ByVal id As Integer) As ActionResult
            ' The teacher id is passed to the view as parentID, and no model is given.
            ViewData("parentID") = id
            Return View()
        End Function

    End Class
End Namespace
