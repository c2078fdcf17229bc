' Runs the setup screens for need status entries, which have an Inactive flag besides Code and
' Name. Each request builds the data and need status repositories for the signed-in user,
' registers the need status repository and its validator with the list base class, and sets view
' data for the shared setup views. Delete comes from the base class.
#Region "Namespaces"

Imports System.Web.Mvc
Imports CAREData

#End Region

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class NeedStatusController
        Inherits EntityListController(Of NeedStatus)

#Region "Declarations"

        Private NeedStatusRepository As NeedStatusRepository
#End Region

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)

            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            NeedStatusRepository = New NeedStatusRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetPrimaryRepository(NeedStatusRepository)

            CustomPropertyObjectName = "SetupForm"

            AddValidator(NeedStatusRepository.NeedStatusValidator)


            ViewData.Add("SetupItem", "NeedStatus")
            ViewData.Add("SetupItemDisplay", "Need Status")
            ViewData.Add("ActionButton_Width", "7%")
            ViewData.Add("Code_Width", "7%")
            ' Name is narrowed to 70 percent to make room for the Inactive column, so the four
            ' columns total 7 + 7 + 70 + 7 = 91 percent.
            ViewData.Add("Name_Width", "70%")
            ViewData.Add("Inactive_Width", "7%")



            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData.Add("UserAgent", Request.Headers("User-Agent"))

            ' Call OnActionExecuting
            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

            Dim NeedStatus = DirectCast(entityRecord, NeedStatus)
            PropertyList.Add("Name")
            PropertyList.Add("Code")
            ' Inactive must be listed here, or the checkbox value posted by the form would never
            ' be bound onto the record.
            PropertyList.Add("Inactive")

            If (TryUpdateModel(NeedStatus, PropertyList.ToArray(), form.ToValueProvider())) Then
                Return NeedStatus
            End If

            Return entityRecord


        End Function

        Function Index() As ActionResult
            Return View()
        End Function

    End Class

End Namespace
