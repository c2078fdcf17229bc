' Serves the intake transaction type setup screen through the generic list controller, adding
' request wiring and form binding. OnActionExecuting builds the repository for the signed-in user,
' registers it with its validator, sets view labels, column widths and messages, and then defers
' to the base class. BindModel limits binding to the name and code of a record.
Imports System.Web.Mvc

Imports CAREWeb.CAREWeb.Helpers
Imports CAREData
Imports CAREWeb.CAREWeb.Areas.Setup.Helpers
Imports CAREWeb.Helpers
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers
Public Class IntakeTransactionTypeController
    Inherits EntityListController(Of CAREData.IntakeTransactionType)


    Dim IntakeTransactionTypeRepository As IntakeTransactionTypeRepository


    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, System.Web.HttpContext.Current.User.Identity.Name)
        ' The type repository shares the entities of the data repository created just above, so
        ' both work on the same data context for this request.
        IntakeTransactionTypeRepository = New IntakeTransactionTypeRepository(CAREDataRepository.Entities, System.Web.HttpContext.Current.User.Identity.Name)

        SetPrimaryRepository(IntakeTransactionTypeRepository)
        CustomPropertyObjectName = "SetupForm"
        AddValidator(IntakeTransactionTypeRepository.IntakeTransactionTypeValidator)
        ' Two keys are set: SetupItem holds the name without spaces, while SetupItemDisplay holds
        ' the spaced label shown to users.
        ViewData("SetupItem") = "IntakeTransactionType"
        ViewData("SetupItemDisplay") = "Intake Transaction Type"
        ViewData("ActionButton_Width") = "7%"
        ViewData("Code_Width") = "7%"
        ViewData("Name_Width") = "80%"

        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."

        ViewData("UserAgent") = Request.Headers("User-Agent")

        ' The base class runs after this setup, so it sees the values assigned above.
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim record As CAREData.IntakeTransactionType = DirectCast(entityRecord, CAREData.IntakeTransactionType)

        '********************************************************************************
        'Establish properties allowed to be modified by the browser form submit
        '********************************************************************************

        'Note - If the model has changed, either manual changes are required in the Model Designer or through a T4 template
        PropertyList.Add("Name")
        PropertyList.Add("Code")

        ' Only Name and Code can be written from the form. Either branch returns the same object,
        ' and a failed bind shows up in ModelState.
        If (TryUpdateModel(record, PropertyList.ToArray(), form.ToValueProvider)) Then
            Return record
        Else
            Return entityRecord
        End If
    End Function

    '
    ' GET: /Setup/IntakeTransactionType/
    Function Index() As ActionResult
        Return View()
    End Function


End Class
End Namespace
