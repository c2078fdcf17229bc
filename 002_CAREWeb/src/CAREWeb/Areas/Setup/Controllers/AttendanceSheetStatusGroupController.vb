' Serves the setup screen for attendance sheet status groups. Per action it builds a user-scoped
' data repository and a group repository over its Entities, registers the group repository as
' primary, adds its validator, and sets ViewData before the base controller runs. Only Name and
' Code are bound from posted forms. Deletion and the other actions come from the base controller
' unchanged.
Imports System.Web.Mvc
Imports CAREData


Namespace CAREWeb.Areas.Setup.Controllers
    Public Class AttendanceSheetStatusGroupController
        Inherits EntityListController(Of AttendanceSheetStatusGroup)

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            Me.CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            Me.AttendanceSheetStatusGroupRepository = New CAREData.AttendanceSheetStatusGroupRepository(CAREDataRepository.Entities, User.Identity.Name)
            Me.SetPrimaryRepository(AttendanceSheetStatusGroupRepository)
            ' The generic "SetupForm" name is also used by the contact type controller, unlike the
            ' item-specific names elsewhere.
            Me.CustomPropertyObjectName = "SetupForm"
            Me.AddValidator(AttendanceSheetStatusGroupRepository.AttendanceSheetStatusGroupValidator)
            Me.ViewData("SetupItem") = "AttendanceSheetStatusGroup"
            Me.ViewData("SetupItemDisplay") = "Attendance Sheet Status Group"
            Me.ViewData("ActionButton_Width") = "7%"
            Me.ViewData("Code_Width") = "7%"
            ' Widths add up to 7+7+80 = 94%.
            Me.ViewData("Name_Width") = "80%"
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."
            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object

            Dim originalEntity = CType(entityRecord, AttendanceSheetStatusGroup)
            ' Only Name and Code are bound. Any other posted field is ignored.
            PropertyList.Add("Name")
            PropertyList.Add("Code")

            ' Both branches return the same instance. ModelState holds any binding errors.
            If TryUpdateModel(originalEntity, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return originalEntity
            Else
                Return entityRecord
            End If

        End Function

        Function Index() As ActionResult
            Return View()
        End Function


        Private AttendanceSheetStatusGroupRepository As CAREData.AttendanceSheetStatusGroupRepository

    End Class

End Namespace
