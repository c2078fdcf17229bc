' Serves the setup screen for case numbers, which have a single editable Name. Each action first
' gets a user-scoped data repository, a case number repository over its Entities, and that
' repository's validator, plus ViewData labels and widths. Only then does the base controller
' proceed.
Imports System.Web.Mvc
Imports CAREData


Namespace CAREWeb.Areas.Setup.Controllers
    Public Class CaseNumberController
        Inherits EntityListController(Of CaseNumber)

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            Me.CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            Me.CaseNumberRepository = New CAREData.CaseNumberRepository(CAREDataRepository.Entities, User.Identity.Name)
            Me.SetPrimaryRepository(CaseNumberRepository)
            Me.CustomPropertyObjectName = "SetupCaseNumberForm"
            Me.AddValidator(CaseNumberRepository.CaseNumberValidator)
            Me.ViewData("SetupItem") = "CaseNumber"
            Me.ViewData("SetupItemDisplay") = "Case Number"
            Me.ViewData("ActionButton_Width") = "7%"
            ' The two columns add up to 7+87 = 94%.
            Me.ViewData("Name_Width") = "87%"
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."
            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object

            Dim originalEntity = CType(entityRecord, CaseNumber)
            ' Name is the only property the form can change.
            PropertyList.Add("Name")

            ' The same instance comes back whether or not binding succeeds. The outcome is read
            ' from ModelState.
            If TryUpdateModel(originalEntity, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return originalEntity
            Else
                Return entityRecord
            End If

        End Function

        Function Index() As ActionResult
            Return View()
        End Function


        Private CaseNumberRepository As CAREData.CaseNumberRepository

    End Class

End Namespace
