' Serves the employer setup screen on top of a generic list controller, adding only per-request
' wiring and form binding. Before each action, OnActionExecuting builds a data repository for the
' signed-in user and an employer repository from its entities. It registers that repository and
' its validator, fills column widths and messages, and then passes control to the base class.
' BindModel controls which submitted fields are written into an employer record.
Imports System.Web.Mvc

Imports CAREWeb.CAREWeb.Helpers
Imports CAREData
Imports CAREWeb.CAREWeb.Areas.Setup.Helpers
Imports CAREWeb.Helpers
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers
Public Class EmployerController
    Inherits EntityListController(Of CAREData.Employer)


    Dim EmployerRepository As EmployerRepository


    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        ' Both repositories are rebuilt on every action, so each request carries the current
        ' user's identity name into the data layer.
        CAREDataRepository = New CAREDataRepository(_CAREContext, System.Web.HttpContext.Current.User.Identity.Name)

        EmployerRepository = New EmployerRepository(CAREDataRepository.Entities, System.Web.HttpContext.Current.User.Identity.Name)

        SetPrimaryRepository(EmployerRepository)
        CustomPropertyObjectName = "SetupEmployerForm"
        AddValidator(EmployerRepository.EmployerValidator)
        ViewData("SetupItem") = "Employer"
        ViewData("SetupItemDisplay") = "Employer"
        ViewData("ActionButton_Width") = "7%"
        ViewData("IndustryTypeID_Width") = "30%"
        ViewData("Name_Width") = "57%"
        ViewData("UserName") = System.Web.HttpContext.Current.User.Identity.Name

        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."

        ViewData("UserAgent") = Request.Headers("User-Agent")

        ' The base call comes last so that it runs after the repository, validator, messages and
        ' view values above have been set.
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim record As CAREData.Employer = DirectCast(entityRecord, CAREData.Employer)

        '********************************************************************************
        'Establish properties allowed to be modified by the browser form submit
        '********************************************************************************

        'Note - If the model has changed, either manual changes are required in the Model Designer or through a T4 template
        PropertyList.Add("Name")
        PropertyList.Add("IndustryTypeID")

        ' record is entityRecord cast, so both branches return the same object. They differ only
        ' in ModelState, where TryUpdateModel records binding errors; fields other than Name and
        ' IndustryTypeID are never taken from the form.
        If (TryUpdateModel(record, PropertyList.ToArray(), form.ToValueProvider)) Then
            Return record
        Else
            Return entityRecord
        End If
    End Function

    '
    ' GET: /Setup/Employer/
    Function Index() As ActionResult
        Return View()
    End Function


End Class
End Namespace
