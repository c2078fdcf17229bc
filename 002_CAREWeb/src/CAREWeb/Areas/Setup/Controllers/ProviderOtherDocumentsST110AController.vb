' Serves a setup list of provider documents for ST110A on EntityListController, with entity type
' FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument. Each request builds its repository from
' CAREDataRepository.Entities, registers the matching validator and sets columns for Name, Code
' and NameSpanish. BindModel binds those three fields from posted forms.
Imports System.Web
Imports System.Web.Mvc
Imports vb = Microsoft.VisualBasic
Imports cc = CAREData.ControlConstants
Imports EF = System.Data.Entity
Imports ExtMethods = CAREData.ExtensionMethods

Namespace CAREWeb.Areas.Setup.Controllers
Public Class ProviderOtherDocumentsST110AController : Inherits EntityListController(Of CAREData.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)
    Private FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository As CAREData.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        Me.CAREDataRepository =
            New CAREData.CAREDataRepository(Me._CAREContext, Me.User.Identity.Name)

        ' Reads CAREDataRepository.Entities, so CAREDataRepository must already be assigned.
        Me.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository =
            New CAREData.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository(Me.CAREDataRepository.Entities, Me.User.Identity.Name)
        Me.PrimaryRepository = Me.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository
        ' Uses its own form name rather than the shared SetupForm.
        Me.CustomPropertyObjectName = "SetupProviderOtherDocumentsForm"
        Me.AddValidator(Me.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentValidator)
        ViewData($"SetupItem") = "ProviderOtherDocumentsST110A"
        ViewData($"SetupItemDisplay") = "Provider Other Documents ST110A"
        ViewData($"ActionButton_Width") = "7%"
        ' Column widths add up to 74%: 7% actions, 30% Name, 7% Code and 30% NameSpanish.
        ViewData($"Name_Width") = "30%"
        ViewData($"Code_Width") = "7%"
        ViewData($"NameSpanish_Width") = "30%"
        Me.CreateSuccessMessage = "The entry was successfully created."
        Me.DeleteSuccessMessage = "The entry was successfully deleted."
        Me.UpdateSuccessMessage = "The entry was successfully updated."
        ViewData($"UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim entity As CAREData.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument = DirectCast(entityRecord, CAREData.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)
        ' Name, Code and NameSpanish are the only values copied from the form.
        PropertyList.Add("Name")
        PropertyList.Add("Code")
        PropertyList.Add("NameSpanish")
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
