' Provides the setup screen for other rate descriptions. Before each action it builds a data
' wrapper and repository from the signed-in user's name, makes that repository the primary one,
' and registers its validator, success messages and view hints. Saving binds only the Name field
' from the posted form, and Index renders the default view.
Imports CAREData
Imports System.Web.Mvc
Imports CAREWeb.Helpers
Imports log4net
Imports System.Web
Imports CAREData.Resources

Namespace CAREWeb.Areas.Setup.Controllers

    Public Class OtherRateDescriptionController
        Inherits EntityListController(Of OtherRateDescription)

        Dim OtherRateDescriptionRepository As OtherRateDescriptionRepository

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            ' Created again on every action, with the current user's name; the description
            ' repository below is built on this wrapper's Entities, so both work against the same
            ' entity set.
            CAREDataRepository = (New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name))
            Me.OtherRateDescriptionRepository = New CAREData.OtherRateDescriptionRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetPrimaryRepository(Me.OtherRateDescriptionRepository)

            CustomPropertyObjectName = "SetupOtherRateDescriptionForm"

            AddValidator(OtherRateDescriptionRepository.OtherRateDescriptionValidator)

            ViewData("SetupItem") = "OtherRateDescription"
            ViewData("SetupItemDisplay") = "Other Rate Description"

            ' These are listing column widths: 7% for the action buttons plus 87% for the name
            ' gives 94% of the row.
            ViewData("ActionButton_Width") = "7%"
            ViewData("Name_Width") = "87%"

            CreateSuccessMessage = DataResources.DataSource_CreateSuccessMessage
            DeleteSuccessMessage = DataResources.DataSource_DeleteSuccessMessage
            UpdateSuccessMessage = DataResources.DataSource_UpdateSuccessMessage

            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' The inherited handler is called last, so the repository, validator and messages set
            ' above are already in place when it runs.
            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object
            Dim OtherRateDescriptionRecord As OtherRateDescription = DirectCast(entityRecord, OtherRateDescription)

            PropertyList.Add("Name")

            ' TryUpdateModel copies only the whitelisted names from the form. The cast record and
            ' entityRecord are the same object, so both branches return the same record, and a
            ' failed binding shows up only in ModelState.
            If TryUpdateModel(OtherRateDescriptionRecord, PropertyList.ToArray(), form.ToValueProvider) Then
                Return OtherRateDescriptionRecord
            Else
                Return entityRecord
            End If
        End Function

        '' GET: Setup/OtherRateDescription
        Function Index() As ActionResult
            Return View()
        End Function
    End Class
End Namespace
