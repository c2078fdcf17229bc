' Serves the setup list for provider required documents, each with a code, a name and a portal
' code. Before every action, OnActionExecuting builds the repositories for the signed-in user,
' registers the validator, and fills ViewData with labels, column widths and the user agent.
' BindModel copies the allowed form fields onto a record.
Imports CAREData
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers

Public Class ProviderRequiredDocumentController
    Inherits EntityListController(Of ProviderRequiredDocument)

    Private ProviderRequiredDocumentRepository As ProviderRequiredDocumentRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        ProviderRequiredDocumentRepository = New ProviderRequiredDocumentRepository(CAREDataRepository.Entities, User.Identity.Name)
        SetPrimaryRepository(ProviderRequiredDocumentRepository)
        CustomPropertyObjectName = "SetupProviderRequiredDocumentForm"
        AddValidator(ProviderRequiredDocumentRepository.ProviderRequiredDocumentValidator)
        ViewData("SetupItem") = "ProviderRequiredDocument"
        ViewData("SetupItemDisplay") = "Provider Required Document"
        ViewData("ActionButton_Width") = "7%"
        ViewData("Code_Width") = "7%"
        ViewData("Name_Width") = "80%"
        ' PortalCode gets its own column here, matching its place in the bound property list
        ' below.
        ViewData("PortalCode_Width") = "7%"
        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."
        ViewData("UserAgent") = Request.Headers("User-Agent")
        ' Runs after all settings so the base hook sees them.
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object

        Dim fm As ProviderRequiredDocument = CType(entityRecord, ProviderRequiredDocument)

        PropertyList.Add("Name")
        PropertyList.Add("Code")
        PropertyList.Add("PortalCode")


        ' Name, Code and PortalCode are the only properties bound. A failed bind still returns the
        ' same record object.
        If TryUpdateModel(fm, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return fm
        End If
        Return entityRecord

    End Function

    ' GET: /Setup/ProviderRequiredDocument/

    Overloads Function Index() As ActionResult
        Return View()
    End Function


End Class

End Namespace
