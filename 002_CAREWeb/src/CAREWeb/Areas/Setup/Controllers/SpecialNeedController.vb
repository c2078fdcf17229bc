' Provides the setup screen for special needs. Each action first gets a per-request repository
' built from the user's name, plus the validator, messages and column widths. Saving binds four
' whitelisted fields. Delete is overridden so a failed lookup or a rejected delete turns into a
' rendered view or a redirect instead of an error. A success returns a plain text message rather
' than a view.
Imports CAREData
Imports System.Web.Mvc
Imports CAREWeb.Helpers
Imports log4net
Imports System.Web
Imports CAREData.Resources


Namespace CAREWeb.Areas.Setup.Controllers
    Public Class SpecialNeedController
        Inherits EntityListController(Of SpecialNeed)

        Dim SpecialNeedRepository As SpecialNeedRepository

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = (New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name))
            ' Shares the Entities of the wrapper created just above, so the lookup and the delete
            ' in Delete use one context.
            Me.SpecialNeedRepository = New CAREData.SpecialNeedRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetPrimaryRepository(Me.SpecialNeedRepository)

            CustomPropertyObjectName = "SetupSpecialNeedForm"

            AddValidator(SpecialNeedRepository.SpecialNeedValidator)

            ViewData("SetupItem") = "SpecialNeed"
            ViewData("SetupItemDisplay") = "Special Need"

            ViewData("ActionButton_Width") = "7%"
            ' Column widths: 7% each for buttons, Code, NOACode and LimitByMaxAge plus 66% for
            ' Name gives 94%.
            ViewData("Code_Width") = "7%"
            ViewData("NOACode_Width") = "7%"
            ViewData("Name_Width") = "66%"
            ViewData("LimitByMaxAge_Width") = "7%"


            CreateSuccessMessage = DataResources.DataSource_CreateSuccessMessage
            DeleteSuccessMessage = DataResources.DataSource_DeleteSuccessMessage
            UpdateSuccessMessage = DataResources.DataSource_UpdateSuccessMessage

            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object

            Dim SpecialNeedRecord As SpecialNeed = DirectCast(entityRecord, SpecialNeed)

            ' Only these four form fields can reach the record; any other posted field, such as an
            ' ID, is ignored when binding.
            PropertyList.Add("Name")
            PropertyList.Add("Code")
            PropertyList.Add("NOACode")
            PropertyList.Add("LimitByMaxAge")

            If TryUpdateModel(SpecialNeedRecord, PropertyList.ToArray(), form.ToValueProvider) Then
                Return SpecialNeedRecord
            Else
                Return entityRecord
            End If
        End Function

        '' GET: Setup/SpecialNeed
        Function Index() As ActionResult
            Return View()
        End Function

        Public Overrides Function Delete(id As Integer, Optional parentId As Integer = 0) As ActionResult

            ' The parentId stored below lets the redirect and view paths rebuild the right list.
            SetClientSideValidations()

            ViewData("parentId") = parentId
            Dim record As SpecialNeed
            '  Retrieve the record
            Try

                ' If the lookup raises a validation exception, its errors are recorded and the
                ' user sees a blank record instead of the one asked for.
                record = RepositoryInterface.Find(id)

            Catch MVEx As ModelValidation.ModelValidationException

                ProcessValidationErrors(MVEx, Me.PrimaryRepository)

                ' Set before retrieving the new record to prevent security validator error lock.
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True

                ' Security checks are switched off just before New is called and are not switched
                ' back on in this method.
                Return View("Show", RepositoryInterface.[New]())

            End Try

            Try

                ' A rejected delete keeps the record. The user is sent back to the list, or the
                ' record is shown again when the listing is inline. The exception message appears
                ' as a notice either way.
                RepositoryInterface.Delete(record)

            Catch MVEx As ModelValidation.ModelValidationException

                ProcessValidationErrors(MVEx, Me.PrimaryRepository)
                If InlineStyleListing = False Then

                    DisplayNotice(MVEx.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                Else
                    DisplayNotice(MVEx.Message)
                    Return View("Show", record)
                End If

            End Try

            ' Success returns bare text instead of a view, so the caller gets only the message.
            Return Content(DeleteSuccessMessage)

        End Function

    End Class
End Namespace
