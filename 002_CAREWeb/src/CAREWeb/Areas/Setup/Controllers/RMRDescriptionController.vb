' Serves the RMR description setup screen through the generic list controller. OnActionExecuting
' wires the repository and validator for the signed-in user before the base class runs. BindModel
' accepts Name and Code from the form. refreshListing returns all descriptions as JSON id and name
' pairs, sorted by name.
Imports System.Web.Mvc

Imports CAREWeb.CAREWeb.Helpers
Imports CAREData
Imports CAREWeb.CAREWeb.Areas.Setup.Helpers
Imports CAREWeb.Helpers
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers
Public Class RMRDescriptionController
    Inherits EntityListController(Of CAREData.RMRDescription)


    Dim RMRDescriptionRepository As RMRDescriptionRepository


    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, System.Web.HttpContext.Current.User.Identity.Name)

        ' The description repository is built over the same entities as the data repository above.
        RMRDescriptionRepository = New RMRDescriptionRepository(CAREDataRepository.Entities, System.Web.HttpContext.Current.User.Identity.Name)

        SetPrimaryRepository(RMRDescriptionRepository)
        CustomPropertyObjectName = "SetupForm"
        AddValidator(RMRDescriptionRepository.RMRDescriptionValidator)
        ViewData("SetupItem") = "RMRDescription"
        ViewData("SetupItemDisplay") = "RMR Description"
        ' Only two widths are set here, and the action column takes 20% because the name column
        ' fills the other 80%.
        ViewData("ActionButton_Width") = "20%"
        ViewData("Name_Width") = "80%"


        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."

        ViewData("UserAgent") = Request.Headers("User-Agent")

        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim record As CAREData.RMRDescription = DirectCast(entityRecord, CAREData.RMRDescription)

        '********************************************************************************
        'Establish properties allowed to be modified by the browser form submit
        '********************************************************************************

        'Note - If the model has changed, either manual changes are required in the Model Designer or through a T4 template
        PropertyList.Add("Name")
        PropertyList.Add("Code")

        ' Only Name and Code are bound. record and entityRecord are the same object, so a failed
        ' bind is visible only in ModelState.
        If (TryUpdateModel(record, PropertyList.ToArray(), form.ToValueProvider)) Then
            Return record
        Else
            Return entityRecord
        End If
    End Function

    '
    ' GET: /Setup/RMRDescription/
    Function Index() As ActionResult
        Return View()
    End Function


    Function refreshListing() As JsonResult
        Dim lst As IEnumerable(Of Object) = New List(Of Object)
        ' Projects each description to id and name, sorts by name, and loads the result into a
        ' list. The initial empty list is replaced at once.
        lst = CAREDataRepository.Entities.RMRDescriptions.Select(Function(e) New With {.id = e.ID, .name = e.Name}).OrderBy(Function(e) e.name).ToList

        ' The sorted list is wrapped under result, and GET requests are allowed.
        Return Json(New With {.result = lst.ToList}, JsonRequestBehavior.AllowGet)
    End Function

End Class
End Namespace
