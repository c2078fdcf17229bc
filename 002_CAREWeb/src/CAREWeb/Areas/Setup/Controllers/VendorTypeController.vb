' Serves the vendor type setup screen through the generic list controller. OnActionExecuting
' creates the vendor type repository for the signed-in user, registers it with its validator, and
' sets view labels, column widths and messages before the base class runs. BindModel allows Name,
' Code and GLNumber to be set from the form.
Imports System.Web.Mvc

Imports CAREWeb.CAREWeb.Helpers
Imports CAREData
Imports CAREWeb.CAREWeb.Areas.Setup.Helpers
Imports CAREWeb.Helpers
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers
Public Class VendorTypeController
    Inherits EntityListController(Of CAREData.VendorType)


    Dim VendorTypeRepository As VendorTypeRepository


    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, System.Web.HttpContext.Current.User.Identity.Name)

        ' A new repository is created for each action from the request's data repository and user
        ' name.
        VendorTypeRepository = New VendorTypeRepository(CAREDataRepository.Entities, System.Web.HttpContext.Current.User.Identity.Name)

        SetPrimaryRepository(VendorTypeRepository)
        CustomPropertyObjectName = "SetupVendorTypeForm"
        AddValidator(VendorTypeRepository.VendorTypeValidator)
        ViewData("SetupItem") = "VendorType"
        ViewData("SetupItemDisplay") = "Vendor Type"
        ViewData("ActionButton_Width") = "7%"
        ViewData("Name_Width") = "73%"
        ViewData("Code_Width") = "7%"
        ViewData("GLNumber_Width") = "7%"

        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."

        ViewData("UserAgent") = Request.Headers("User-Agent")

        ' Runs after all assignments so the base class has the registered repository and
        ' validator.
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim record As CAREData.VendorType = DirectCast(entityRecord, CAREData.VendorType)

        '********************************************************************************
        'Establish properties allowed to be modified by the browser form submit
        '********************************************************************************

        'Note - If the model has changed, either manual changes are required in the Model Designer or through a T4 template
        PropertyList.Add("Name")
        PropertyList.Add("Code")
        PropertyList.Add("GLNumber")

        ' Only the three listed fields are bound. A failed bind leaves errors in ModelState and
        ' returns the same object.
        If (TryUpdateModel(record, PropertyList.ToArray(), form.ToValueProvider)) Then
            Return record
        Else
            Return entityRecord
        End If
    End Function

    '
    ' GET: /Setup/VendorType/
    Function Index() As ActionResult
        Return View()
    End Function


End Class
End Namespace
