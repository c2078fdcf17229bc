' Serves the setup screen for account codes. Each action first gets a user-scoped data repository,
' an account code repository built on its Entities, and that repository's validator. ViewData then
' receives labels, column widths and the user name before the base controller takes over. Posted
' forms update only four whitelisted properties, and the remaining list, create, update and delete
' behaviour comes from the base controller.
Imports System.Web.Mvc
Imports CAREData


Namespace CAREWeb.Areas.Setup.Controllers
    Public Class AccountCodeController
        Inherits EntityListController(Of AccountCode)

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            Me.CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            Me.AccountCodeRepository = New CAREData.AccountCodeRepository(CAREDataRepository.Entities, User.Identity.Name)
            Me.SetPrimaryRepository(AccountCodeRepository)
            Me.CustomPropertyObjectName = "SetupAccountCodeForm"
            Me.AddValidator(AccountCodeRepository.AccountCodeValidator)
            Me.ViewData("SetupItem") = "AccountCode"
            Me.ViewData("SetupItemDisplay") = "Account Code"
            Me.ViewData("ActionButton_Width") = "7%"
            Me.ViewData("ProgramID_Width") = "29%"
            Me.ViewData("ProviderID_Width") = "29%"
            ' The list columns add up to 7+29+29+29 = 94% of the width.
            Me.ViewData("Name_Width") = "29%"
            ' This setup controller also puts the signed-in user's name into ViewData for its
            ' views.
            Me.ViewData("UserName") = User.Identity.Name
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."
            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object

            Dim originalEntity = CType(entityRecord, AccountCode)
            ' Name, Code, ProgramID and ProviderID are the only fields taken from the form. Other
            ' posted values are ignored.
            PropertyList.Add("Name")
            PropertyList.Add("Code")
            PropertyList.Add("ProgramID")
            PropertyList.Add("ProviderID")

            If TryUpdateModel(originalEntity, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return originalEntity
            Else
                Return entityRecord
            End If

        End Function

        Function Index() As ActionResult
            Return View()
        End Function


        ''' <summary>
        ''' Holds the concrete repository so its validator can be reached with its own type, while
        ''' the base works through the primary repository.
        ''' </summary>
        Private AccountCodeRepository As CAREData.AccountCodeRepository

    End Class

End Namespace
