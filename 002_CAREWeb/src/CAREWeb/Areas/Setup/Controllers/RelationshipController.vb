' Runs the setup screens for relationship entries. Each request builds the data and relationship
' repositories for the signed-in user, registers the relationship repository and its validator
' with the list base class, and fills view data for the shared setup views. Deletion uses the
' inherited Delete.
#Region "Namespaces"

Imports System.Web.Mvc
Imports CAREData
#End Region

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class RelationshipController
        Inherits EntityListController(Of Relationship)

#Region "Declarations"

        Private RelationshipRepository As RelationshipRepository
#End Region

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)

            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            RelationshipRepository = New RelationshipRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetPrimaryRepository(RelationshipRepository)

            CustomPropertyObjectName = "SetupForm"

            AddValidator(RelationshipRepository.RelationshipValidator)


            ViewData.Add("SetupItem", "Relationship")
            ViewData.Add("SetupItemDisplay", "Relationship")
            ViewData.Add("ActionButton_Width", "7%")
            ViewData.Add("Code_Width", "7%")
            ' These widths sum to 7 + 7 + 80 = 94 percent. ViewData.Add fails if any of these keys
            ' is already present.
            ViewData.Add("Name_Width", "80%")

            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData.Add("UserAgent", Request.Headers("User-Agent"))

            ' Call OnActionExecuting
            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

            Dim Relationship = DirectCast(entityRecord, Relationship)
            PropertyList.Add("Name")
            PropertyList.Add("Code")

            ' Only Name and Code are taken from the post. Errors from a failed bind stay in
            ' ModelState and the record is still returned.
            If (TryUpdateModel(Relationship, PropertyList.ToArray(), form.ToValueProvider())) Then
                Return Relationship
            End If

            Return entityRecord


        End Function

        Function Index() As ActionResult
            Return View()
        End Function

    End Class

End Namespace
