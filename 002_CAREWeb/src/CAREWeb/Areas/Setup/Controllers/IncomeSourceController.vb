' Serves the setup screens for income source records on top of the generic entity list controller.
' Before each action it builds a data repository and an income source repository for the signed-in
' user. It registers the income source repository as primary along with its validator, and fills
' view data with labels, column widths and success messages. Form posts are bound through a fixed
' list of four editable properties. Deletes report validation failures back to the list or the
' record view instead of throwing.
Imports CAREData
Imports CAREWeb.CAREWeb.Areas.Setup.Controllers
Imports System.Data.Entity
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class IncomeSourceController
        Inherits EntityListController(Of IncomeSource)

        Private IncomeSourceRepository As IncomeSourceRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            ' Repositories are rebuilt on every action from the shared context and the current
            ' user name, so each request works with its own instances tagged with that user.
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            IncomeSourceRepository = New CAREData.IncomeSourceRepository(CAREDataRepository.Entities, User.Identity.Name)
            ' The income source repository becomes the primary repository, which the inherited
            ' actions and Delete below go through.
            SetPrimaryRepository(IncomeSourceRepository)

            CustomPropertyObjectName = "SetupIncomeSourceForm"

            AddValidator(IncomeSourceRepository.IncomeSourceValidator)

            'Set the label to use for parentRecords
            ViewData("SetupItem") = "IncomeSource"
            ViewData("SetupItemDisplay") = "Income Source"

            'Set Column Widths
            ViewData("ActionButton_Width") = "7%"
            ' The five widths add up to 94%: 7 + 7 + 66 + 7 + 7.
            ViewData("Code_Width") = "7%"
            ViewData("Name_Width") = "66%"
            ViewData("ApplyToSubsidy_Width") = "7%"
            ViewData("ApplyToFoodProgram_Width") = "7%"

            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData("UserAgent") = Request.Headers.Get("User-Agent")

            ' Called last so that the base handling runs with the repositories, validator and view
            ' data above already set.
            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
            Dim item = DirectCast(entityRecord, IncomeSource)
            ' Only these four names are bound from the form, and TryUpdateModel ignores any other
            ' posted field.
            PropertyList.Add("Name")
            PropertyList.Add("Code")
            PropertyList.Add("ApplyToSubsidy")
            PropertyList.Add("ApplyToFoodProgram")
            ' TryUpdateModel returns False instead of throwing when binding or validation fails,
            ' and records the errors in ModelState. Both branches hand back the same record
            ' object.
            If TryUpdateModel(item, PropertyList.ToArray, form.ToValueProvider) Then
                Return item
            Else
                Return entityRecord
            End If
        End Function

        Function Index() As ActionResult
            Return View()
        End Function

        ''' <summary>
        ''' When parentId is not given it defaults to 0, and it is passed on to the view data and
        ''' the list redirect.
        ''' </summary>
        Public Overrides Function Delete(id As Integer, Optional parentId As Integer = Nothing) As ActionResult
            Dim incomeSourceToDelete As IncomeSource
            Dim MVE As ModelValidation.ModelValidationException

            SetClientSideValidations()
            ViewData("parentId") = parentId
            Try
                incomeSourceToDelete = RepositoryInterface.Find(id)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                MVE = ex
                ' When the record cannot be found, security validation is cancelled and an empty
                ' new record is shown in the Show view.
                PrimaryRepository.SecurityValidations.CancelValidation = True
                Return View("Show", RepositoryInterface.New())
            End Try
            Try
                RepositoryInterface.Delete(incomeSourceToDelete)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                MVE = ex
                ' For listings that are not inline, the failure notice is shown after redirecting
                ' to ListContent for the same parent. Inline listings show the record that could
                ' not be deleted again.
                If InlineStyleListing = False Then
                    DisplayNotice(MVE.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                Else
                    DisplayNotice(MVE.Message)
                    Return View("Show", incomeSourceToDelete)
                End If
            End Try
            ' On success only the plain delete message text is returned, not a view.
            Return Content(DeleteSuccessMessage)
        End Function

    End Class
End Namespace
