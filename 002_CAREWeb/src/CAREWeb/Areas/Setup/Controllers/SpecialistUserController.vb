' Serves the screen that links specialists to users, built on the generic list controller.
' OnActionExecuting wires a repository and validator for the signed-in user, sets column widths
' and the current user name for the view, and then hands control to the base class. BindModel
' accepts only SpecialistID, UserID and ExpirationNotice from the form.
Imports System.Web.Mvc

Imports CAREWeb.CAREWeb.Helpers
Imports CAREData
Imports CAREWeb.CAREWeb.Areas.Setup.Helpers
Imports CAREWeb.Helpers
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers
Public Class SpecialistUserController
    Inherits EntityListController(Of CAREData.SpecialistUser)


    Dim SpecialistUserRepository As SpecialistUserRepository


    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, System.Web.HttpContext.Current.User.Identity.Name)

        ' The designation repository reuses the entities and identity name of the data repository
        ' built just above.
        SpecialistUserRepository = New SpecialistUserRepository(CAREDataRepository.Entities, System.Web.HttpContext.Current.User.Identity.Name)

        SetPrimaryRepository(SpecialistUserRepository)
        CustomPropertyObjectName = "SetupSpecialistUserForm"
        AddValidator(SpecialistUserRepository.SpecialistUserValidator)
        ViewData("SetupItem") = "SpecialistUser"
        ViewData("SetupItemDisplay") = "Specialist/User Designation"
        ViewData("ActionButton_Width") = "7%"
        ViewData("SpecialistID_Width") = "40%"
        ViewData("UserID_Width") = "40%"
        ViewData("ExpirationNotice_Width") = "7%"
        ' The signed-in user's name is passed to the view as well as to both repositories.
        ViewData("UserName") = System.Web.HttpContext.Current.User.Identity.Name

        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."

        ViewData("UserAgent") = Request.Headers("User-Agent")

        ' This call is placed last so that base processing sees the fully prepared repository,
        ' validator and view data.
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim record As CAREData.SpecialistUser = DirectCast(entityRecord, CAREData.SpecialistUser)

        '********************************************************************************
        'Establish properties allowed to be modified by the browser form submit
        '********************************************************************************

        'Note - If the model has changed, either manual changes are required in the Model Designer or through a T4 template
        PropertyList.Add("SpecialistID")
        PropertyList.Add("UserID")
        PropertyList.Add("ExpirationNotice")

        ' Any other posted field is ignored, and both branches return the same object, with
        ' binding errors recorded in ModelState.
        If (TryUpdateModel(record, PropertyList.ToArray(), form.ToValueProvider)) Then
            Return record
        Else
            Return entityRecord
        End If
    End Function

    '
    ' GET: /Setup/SpecialistUser/
    Function Index() As ActionResult
        Return View()
    End Function

End Class
End Namespace
