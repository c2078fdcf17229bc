' Handles requests for a provider's GAIN numbers. Before each action it resolves an id from the
' request, builds a repository scoped to that id and the signed-in user, and registers its
' validator and messages. BindModel then copies only the provider id and GAIN number from the
' posted form.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.CaseManagement.Controllers.ProviderForm
Public Class ProviderGainController
    Inherits EntityListController(Of ProviderGAIN)

    Private ProviderGainRepository As ProviderGainRepository

    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)

        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

        ' The first nonzero value wins, in this order: route id, query id, query parentid, then
        ' route parentid. If none is set, 0 is passed on.
        Dim id As Integer = CInt(filterContext.RouteData.Values("id"))

        If id = 0 Then
            id = CInt(filterContext.HttpContext.Request.QueryString("id"))
        End If

        If id = 0 Then
            id = CInt(filterContext.HttpContext.Request.QueryString("parentid"))
        End If

        If id = 0 Then
            id = CInt(filterContext.RouteData.Values("parentid"))
        End If

        ProviderGainRepository = CAREDataRepository.ProviderGainRepository(id)
        SetPrimaryRepository(ProviderGainRepository)
        CustomPropertyObjectName = "Provider_GAINEditForm"

        AddValidator(ProviderGainRepository.ProviderGainValidator)
        CreateSuccessMessage = "The GAIN number was successfully created."
        DeleteSuccessMessage = "The GAIN number was successfully deleted."
        UpdateSuccessMessage = "THe GAIN number was successfully updated."

        ' This runs after the repository, validator and messages are set, so the base handler sees
        ' them.
        MyBase.OnActionExecuting(filterContext)

    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

        Dim record As ProviderGAIN = CType(entityRecord, ProviderGAIN)

        PropertyList.Add("ProviderID")
        PropertyList.Add("GAINNumber")
        ' Only the listed properties are bound. On failure the same record is returned anyway, and
        ' it may be partly updated.
        If TryUpdateModel(record, PropertyList.ToArray, form.ToValueProvider) Then
            Return record
        Else
            Return entityRecord
        End If

    End Function

End Class
End Namespace
