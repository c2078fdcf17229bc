' Runs the setup screens for native language entries. Each request builds the data and native
' language repositories for the signed-in user, registers the native language repository and its
' validator with the list base class, and fills view data for the shared setup views. Deletion
' relies on the inherited Delete.
#Region "Namespaces"

Imports System.Web.Mvc
Imports CAREData

#End Region

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class NativeLanguageController
        Inherits EntityListController(Of NativeLanguage)

#Region "Declarations"

        Private NativeLanguageRepository As NativeLanguageRepository
#End Region

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)

            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            NativeLanguageRepository = New NativeLanguageRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetPrimaryRepository(NativeLanguageRepository)

            CustomPropertyObjectName = "SetupForm"

            AddValidator(NativeLanguageRepository.NativeLanguageValidator)


            ViewData.Add("SetupItem", "NativeLanguage")
            ViewData.Add("SetupItemDisplay", "Native Language")
            ViewData.Add("ActionButton_Width", "7%")
            ViewData.Add("Code_Width", "7%")
            ViewData.Add("Name_Width", "80%")

            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ' When the request has no User-Agent header, Nothing is stored under this key.
            ViewData.Add("UserAgent", Request.Headers("User-Agent"))

            ' Call OnActionExecuting
            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

            Dim NativeLanguage = DirectCast(entityRecord, NativeLanguage)
            PropertyList.Add("Name")
            PropertyList.Add("Code")

            ' Name and Code are the only fields bound from the form. Errors from a failed bind
            ' remain in ModelState and the record is returned regardless.
            If (TryUpdateModel(NativeLanguage, PropertyList.ToArray(), form.ToValueProvider())) Then
                Return NativeLanguage
            End If

            Return entityRecord


        End Function

        Function Index() As ActionResult
            Return View()
        End Function

    End Class

End Namespace
