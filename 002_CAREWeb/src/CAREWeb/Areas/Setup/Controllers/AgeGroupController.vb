' Serves the Age Group setup list on top of EntityListController. Before each action it builds the
' repositories, registers the age group validator and fills ViewData with labels and column widths
' for the shared setup views. BindModel then copies only Name and Code from a posted form onto the
' entity.
Imports System.Web.Mvc
Imports vb = Microsoft.VisualBasic
Imports cc = CAREData.ControlConstants
Imports EF = System.Data.Entity
Imports ExtMethods = CAREData.ExtensionMethods

Namespace CAREWeb.Areas.Setup.Controllers
Public Class AgeGroupController : Inherits EntityListController(Of CAREData.AgeGroup)
    Private AgeGroupRepository As CAREData.AgeGroupRepository
    ''' <summary>
    ''' Everything the base class might read is assigned here before MyBase.OnActionExecuting, which
    ''' is called last.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        Me.CAREDataRepository =
            New CAREData.CAREDataRepository(_CAREContext, Me.User.Identity.Name)

        ' Built on the same _CAREContext instance passed to CAREDataRepository just above.
        Me.AgeGroupRepository =
            New CAREData.AgeGroupRepository(_CAREContext, Me.User.Identity.Name)
        Me.PrimaryRepository = Me.AgeGroupRepository
        Me.CustomPropertyObjectName = "SetupForm"
        Me.AddValidator(Me.AgeGroupRepository.AgeGroupValidator)
        ViewData($"SetupItem") = "AgeGroup"
        ViewData($"SetupItemDisplay") = "Age Group"
        ViewData($"ActionButton_Width") = "7%"
        ViewData($"Code_Width") = "7%"
        ViewData($"Name_Width") = "80%"
        Me.CreateSuccessMessage = "The entry was successfully created."
        Me.DeleteSuccessMessage = "The entry was successfully deleted."
        Me.UpdateSuccessMessage = "The entry was successfully updated."
        ViewData($"UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    ''' <summary>
    ''' Reads only Name and Code from the form, so other posted fields never reach the entity.
    ''' </summary>
    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim entity As CAREData.AgeGroup = DirectCast(entityRecord, CAREData.AgeGroup)
        PropertyList.Add("Name")
        PropertyList.Add("Code")
        ' Both returns give back the same object, because entity is only entityRecord cast. A
        ' failed bind leaves its errors in ModelState.
        If Me.TryUpdateModel(entity, PropertyList.ToArray, form.ToValueProvider) Then
            Return entity
        End If
        Return entityRecord
    End Function

    Public Function Index() As ActionResult
        Return Me.View()
    End Function
End Class
End Namespace
