' Serves the setup list for no care reasons, each a code and a name. OnActionExecuting prepares
' the repository for the signed-in user, its validator and the view settings before every action.
' BindModel then applies the allowed form fields to a record.
Imports CAREData
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers

Public Class NoCareReasonController
    Inherits EntityListController(Of NoCareReason)

    Private NoCareReasonRepository As NoCareReasonRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        NoCareReasonRepository = New NoCareReasonRepository(CAREDataRepository.Entities, User.Identity.Name)
        SetPrimaryRepository(NoCareReasonRepository)
        CustomPropertyObjectName = "SetupNoCareReasonForm"
        AddValidator(NoCareReasonRepository.NoCareReasonValidator)
        ViewData("SetupItem") = "NoCareReason"
        ViewData("SetupItemDisplay") = "No Care Reason"
        ViewData("ActionButton_Width") = "7%"
        ViewData("Code_Width") = "7%"
        ' Columns take 7, 7 and 80 percent, 94 percent in all.
        ViewData("Name_Width") = "80%"
        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."
        ' Missing User-Agent headers leave this ViewData value as Nothing.
        ViewData("UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object

        Dim icm As NoCareReason = CType(entityRecord, NoCareReason)

        PropertyList.Add("Name")
        PropertyList.Add("Code")


        ' Only Name and Code are bound. Properties not listed keep their current values whatever
        ' the form contains.
        If TryUpdateModel(icm, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return icm
        End If
        Return entityRecord

    End Function

    ' GET: /Setup/NoCareReason/

    Overloads Function Index() As ActionResult
        Return View()
    End Function


End Class

End Namespace
