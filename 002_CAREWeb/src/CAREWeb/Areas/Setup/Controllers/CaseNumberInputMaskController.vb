' Provides the setup list page for case number input masks through the generic
' EntityListController. OnActionExecuting prepares everything per request: the repositories
' sharing one entity context, the mask validator, the labels and column widths in ViewData, and
' the success messages. It then calls the base filter. BindModel takes only the mask's length and
' value from a posted form.
Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Areas.Setup.Controllers

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class CaseNumberInputMaskController
        Inherits EntityListController(Of CAREData.CaseNumberInputMask)

#Region "Database Control Definitions"
        Private CaseNumberInputMaskRepository As CAREData.CaseNumberInputMaskRepository
#End Region

#Region "Action Filters"
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            'Initialize the repositories.
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' The mask repository takes CAREDataRepository.Entities, so CAREDataRepository has to
            ' exist before this line.
            CaseNumberInputMaskRepository = New CAREData.CaseNumberInputMaskRepository(CAREDataRepository.Entities, User.Identity.Name)
            
            'Set the primary repository for security purposes.
            SetPrimaryRepository(CaseNumberInputMaskRepository)

            'Set up validation.
            CustomPropertyObjectName = "SetupCaseNumberInputMaskForm"
            AddValidator(CaseNumberInputMaskRepository.CaseNumberInputMaskValidator)

            'Set up the EditDisplayTemplate variables.
            ViewData("SetupItem") = "CaseNumberInputMask"
            ViewData("SetupItemDisplay") = "Case Number Input Mask"
            ViewData("ActionButton_Width") = "7%"
            ' Value at 73% and Length at 7%, together with the 7% action column, total 87%.
            ViewData("Value_Width") = "73%"
            ViewData("Length_Width") = "7%"

            'Set up success messages.
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            'Add user agent for detecting browser type
            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' The base filter is called last so that everything set above is in place when it
            ' runs.
            MyBase.OnActionExecuting(filterContext)
        End Sub
#End Region

#Region "Entity Binding"
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim CaseNumberInputMaskRecord As CAREData.CaseNumberInputMask = CType(entityRecord, CAREData.CaseNumberInputMask)
            ' Only Length and Value are bound from the form. Any other field of the record keeps
            ' its current value even if it is posted.
            PropertyList.Add("Length")
            PropertyList.Add("Value")
            ' Returns the same instance either way, because the cast does not copy it. Validation
            ' failures are visible only in ModelState.
            If TryUpdateModel(CaseNumberInputMaskRecord, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return CaseNumberInputMaskRecord
            End If
            Return entityRecord
        End Function
#End Region

#Region "Views"
        ' GET: /Setup/CaseNumberInputMask/
        Function Index() As ActionResult
            Return View()
        End Function
#End Region

    End Class
End Namespace
