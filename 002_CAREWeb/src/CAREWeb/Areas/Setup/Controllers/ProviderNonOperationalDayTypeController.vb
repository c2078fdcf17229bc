' Serves the Provider Non-Operational Day Type setup list on EntityListController. Repositories,
' the validator and view data are prepared per request, and BindModel takes Name and Code. Delete
' is overridden: a lookup failure cancels validation and shows a blank record, a refused delete
' shows a notice, and a successful delete returns the success message as plain text.
Imports System.Web
Imports System.Web.Mvc
Imports vb = Microsoft.VisualBasic
Imports cc = CAREData.ControlConstants
Imports EF = System.Data.Entity
Imports ExtMethods = CAREData.ExtensionMethods

Namespace CAREWeb.Areas.Setup.Controllers
Public Class ProviderNonOperationalDayTypeController : Inherits EntityListController(Of CAREData.ProviderNonOperationalDayType)
    Private ProviderNonOperationalDayTypeRepository As CAREData.ProviderNonOperationalDayTypeRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        Me.CAREDataRepository =
            New CAREData.CAREDataRepository(Me._CAREContext, Me.User.Identity.Name)

        ' Built from CAREDataRepository.Entities, so the order of these two assignments matters.
        Me.ProviderNonOperationalDayTypeRepository =
            New CAREData.ProviderNonOperationalDayTypeRepository(Me.CAREDataRepository.Entities, Me.User.Identity.Name)
        Me.PrimaryRepository = Me.ProviderNonOperationalDayTypeRepository
        Me.CustomPropertyObjectName = "SetupForm"
        Me.AddValidator(Me.ProviderNonOperationalDayTypeRepository.ProviderNonOperationalDayTypeValidator)
        ViewData($"SetupItem") = "ProviderNonOperationalDayType"
        ViewData($"SetupItemDisplay") = "Provider Non-Operational Day Type"
        ViewData($"ActionButton_Width") = "7%"
        ViewData($"Code_Width") = "7%"
        ViewData($"Name_Width") = "80%"
        Me.CreateSuccessMessage = "The entry was successfully created."
        Me.DeleteSuccessMessage = "The entry was successfully deleted."
        Me.UpdateSuccessMessage = "The entry was successfully updated."
        ViewData($"UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim entity As CAREData.ProviderNonOperationalDayType = DirectCast(entityRecord, CAREData.ProviderNonOperationalDayType)
        PropertyList.Add("Name")
        PropertyList.Add("Code")
        If Me.TryUpdateModel(entity, PropertyList.ToArray, form.ToValueProvider) Then
            Return entity
        End If
        Return entityRecord
    End Function

    Public Function Index() As ActionResult
        Return Me.View()
    End Function

    ''' <summary>
    ''' parentId is put in ViewData first, so every view returned below can read it.
    ''' </summary>
    Public Overrides Function Delete(id As Integer, Optional parentId As Integer = 0) As ActionResult
        SetClientSideValidations()
        Me.ViewData("parentId") = parentId

        Dim entity As CAREData.ProviderNonOperationalDayType
        Try
            entity = Me.RepositoryInterface.Find(id)
        Catch ex As CAREData.ModelValidation.ModelValidationException
            ' After the errors are recorded, validation is switched off before New() builds the
            ' blank entity shown in Show.
            ProcessValidationErrors(ex, Me.PrimaryRepository)
            Me.PrimaryRepository.SecurityValidations.CancelValidation = True
            Return Me.View("Show", Me.RepositoryInterface.[New]())
        End Try
        Try
            ' A ModelValidationException from the delete is turned into a notice instead of an
            ' error page.
            Me.RepositoryInterface.Delete(entity)
        Catch ex As CAREData.ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, Me.PrimaryRepository)
            ' With InlineStyleListing False, the browser goes back to ListContent for the same
            ' parentId. Otherwise Show is shown again with the undeleted entity.
            If (Me.InlineStyleListing = False) Then
                DisplayNotice(ex.Message)
                Return Me.RedirectToAction("ListContent", New With {.parentId = parentId})
            Else
                DisplayNotice(ex.Message)
                Return Me.View("Show", entity)
            End If
        End Try

        ' Reached only when Delete threw no validation exception, and returns text rather than a
        ' view.
        Return Me.Content(DeleteSuccessMessage)

    End Function

End Class
End Namespace
