' Runs the setup screen for attendance sheet statuses. Before every action it creates a
' user-scoped data repository, builds the status repository on its Entities, registers it as
' primary with its validator, and sets ViewData labels and widths. After that, the base
' controller's handling runs. Binding is limited to four named properties. Delete is overridden so
' that validation exceptions from lookup or removal produce a notice, a redirect or a Show view
' rather than an error.
Imports System.Web.Mvc
Imports CAREData


Namespace CAREWeb.Areas.Setup.Controllers
    Public Class AttendanceSheetStatusController
        Inherits EntityListController(Of AttendanceSheetStatus)

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            Me.CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' The status repository shares the Entities of the repository built just above, so the
            ' two lines cannot swap order.
            Me.AttendanceSheetStatusRepository = New CAREData.AttendanceSheetStatusRepository(CAREDataRepository.Entities, User.Identity.Name)
            Me.SetPrimaryRepository(AttendanceSheetStatusRepository)
            Me.CustomPropertyObjectName = "SetupAttendanceSheetStatusForm"
            Me.AddValidator(AttendanceSheetStatusRepository.AttendanceSheetStatusValidator)
            Me.ViewData("SetupItem") = "AttendanceSheetStatus"
            Me.ViewData("SetupItemDisplay") = "Attendance Sheet Status"
            Me.ViewData("ActionButton_Width") = "7%"
            Me.ViewData("Code_Width") = "7%"
            Me.ViewData("Name_Width") = "50%"
            ' These widths add up to 7+7+50+7 = 71%.
            Me.ViewData("Inactive_Width") = "7%"
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."
            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' The base hook runs only after all setup here, so it can rely on it.
            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object

            Dim originalEntity = CType(entityRecord, AttendanceSheetStatus)
            PropertyList.Add("Name")
            PropertyList.Add("Code")
            ' PortalDescription is bound from the form along with Name, Code and Inactive. Any
            ' other posted field is ignored.
            PropertyList.Add("PortalDescription")
            PropertyList.Add("Inactive")

            ' Both branches return the same object. A failed bind leaves its errors in ModelState.
            If TryUpdateModel(originalEntity, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return originalEntity
            Else
                Return entityRecord
            End If

        End Function

        Function Index() As ActionResult
            Return View()
        End Function

        Public Overrides Function Delete(ByVal id As System.Int32, Optional ByVal parentId As Integer = 0) As System.Web.Mvc.ActionResult
            SetClientSideValidations()
            ViewData("parentId") = parentId

            '-- Lookup item to be removed
            Dim item As AttendanceSheetStatus
            Try
                ' Only ModelValidationException is caught here. Any other exception from Find
                ' propagates out of the action.
                item = RepositoryInterface.Find(id)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, primaryRepository)
                primaryRepository.SecurityValidations.CancelValidation = True
                ' With no item to show, Show is rendered for a blank entity after security
                ' validations are cancelled on the primary repository.
                Return View("Show", RepositoryInterface.[New]())
            End Try

            '-- Attempt to remove
            Try
                RepositoryInterface.Delete(item)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, primaryRepository)
                ' This section is not integrated with front-end buttons for error viewing
                If InlineStyleListing = False Then
                    DisplayNotice(ex.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                Else
                    DisplayNotice(ex.Message)
                    Return View("Show", item)
                End If
            End Try

            ' Plain text is returned on success, carrying the message set in OnActionExecuting.
            Return Content(DeleteSuccessMessage)

        End Function

        Private AttendanceSheetStatusRepository As CAREData.AttendanceSheetStatusRepository

    End Class

End Namespace
