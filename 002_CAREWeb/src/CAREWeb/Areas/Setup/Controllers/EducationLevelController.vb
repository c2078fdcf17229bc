' Serves the Education Level setup list through EntityListController. Repositories, the validator
' and view settings are prepared before every action. Posted forms bind only Description. It uses
' its own form name and a single wide name column instead of the Code and Name pair.
Imports System.Web.Mvc
Imports vb = Microsoft.VisualBasic
Imports cc = CAREData.ControlConstants
Imports EF = System.Data.Entity
Imports ExtMethods = CAREData.ExtensionMethods

Namespace CAREWeb.Areas.Setup.Controllers
Public Class EducationLevelController : Inherits EntityListController(Of CAREData.EducationLevel)
    Private EducationLevelRepository As CAREData.EducationLevelRepository
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        Me.CAREDataRepository =
            New CAREData.CAREDataRepository(Me._CAREContext, Me.User.Identity.Name)

        ' Depends on CAREDataRepository.Entities, which is why CAREDataRepository is constructed
        ' on the line before.
        Me.EducationLevelRepository =
            New CAREData.EducationLevelRepository(Me.CAREDataRepository.Entities, Me.User.Identity.Name)
        Me.PrimaryRepository = Me.EducationLevelRepository
        Me.CustomPropertyObjectName = "SetupEducationLevelForm"
        Me.AddValidator(Me.EducationLevelRepository.EducationLevelValidator)
        ViewData($"SetupItem") = "EducationLevel"
        ViewData($"SetupItemDisplay") = "Education Level"
        ViewData($"ActionButton_Width") = "7%"
        ' With no Code column, the name column takes 87% next to the 7% action buttons.
        ViewData($"Name_Width") = "87%"
        Me.CreateSuccessMessage = "The entry was successfully created."
        Me.DeleteSuccessMessage = "The entry was successfully deleted."
        Me.UpdateSuccessMessage = "The entry was successfully updated."
        ViewData($"UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    ''' <summary>
    ''' Only Description is bound. On a failed bind the same object is still returned, and its
    ''' errors stay in ModelState.
    ''' </summary>
    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim entity As CAREData.EducationLevel = DirectCast(entityRecord, CAREData.EducationLevel)
        PropertyList.Add("Description")
        If Me.TryUpdateModel(entity, PropertyList.ToArray, form.ToValueProvider) Then
            Return entity
        End If
        Return entityRecord
    End Function
    Function Index() As ActionResult
        Return Me.View()
    End Function
End Class
End Namespace
